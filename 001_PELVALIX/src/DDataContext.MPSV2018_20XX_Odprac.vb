' Maps SQL Server stored procedures onto methods of this LINQ to SQL data context, so callers can
' run them as ordinary method calls. Each method carries a FunctionAttribute that names the
' procedure and ParameterAttributes that give the SQL types. At run time, each method passes its
' own reflected MethodInfo and its arguments to ExecuteMethodCall, which builds and runs the
' command from that metadata. Procedures that return rows come back as ISingleResult sequences of
' a matching result type, and the rest yield only their integer return value. ByRef parameters act
' as output parameters and are copied back from the executed command before the method returns.
Imports System.Data.Linq
Imports System.Reflection

Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext

	''' <summary>
	''' The procedure that runs is chosen by this Name, not by the method name, so renaming the
	''' method is harmless but editing this string changes the procedure. This call sends no
	''' parameters, so whatever the procedure returns for its own defaults is what the caller gets.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2018CHB")>
	Public Function SpMPSV2018CHB() As ISingleResult(Of SpMPSV2018CHBResult)
		' ExecuteMethodCall reads the FunctionAttribute and parameter metadata from the MethodInfo
		' it is given. GetCurrentMethod therefore has to be called inside the mapped method
		' itself. Moving this line into a shared helper would hand over the helper's metadata,
		' which carries no mapping, and the call would fail.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		' The cast works because the context creates the result sequence from the declared return
		' type. An ISingleResult can be enumerated only once, so callers that need the rows twice
		' must copy them first, for example with ToList. The procedure's integer return code is
		' still available through the sequence's own ReturnValue property.
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2018CHBResult))
	End Function

	''' <summary>
	''' Same shape as the previous method. Only the procedure name and the row type differ, and rows
	''' are matched to the result type's mapped members by column name.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2018OA")>
	Public Function SpMPSV2018OA() As ISingleResult(Of SpMPSV2018OAResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2018OAResult))
	End Function

	''' <summary>
	''' Result columns are bound to SpMPSV2018ODLResult. A column the procedure renames no longer
	''' matches that type's mapping.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2018ODL")>
	Public Function SpMPSV2018ODL() As ISingleResult(Of SpMPSV2018ODLResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2018ODLResult))
	End Function

	''' <summary>
	''' This is the last of the parameterless MPSV2018 mappings. It follows the same call-and-cast
	''' pattern and runs the procedure with no inputs.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2018TP")>
	Public Function SpMPSV2018TP() As ISingleResult(Of SpMPSV2018TPResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2018TPResult))
	End Function

	''' <summary>
	''' The MPSV2019 group mirrors the MPSV2018 group one for one, each bound to its own procedure
	''' and its own result type.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2019")>
	Public Function SpMPSV2019() As ISingleResult(Of SpMPSV2019Result)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2019Result))
	End Function

	''' <summary>
	''' This mapping takes one Bit parameter. No Name is given in its ParameterAttribute, so the SQL
	''' parameter takes the .NET parameter name, and renaming pouzeZamestnanceSPracPomery would
	''' change the name sent to the server.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2019_Zamestnanci")>
	Public Function SpMPSV2019_Zamestnanci(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal pouzeZamestnanceSPracPomery As System.Nullable(Of Boolean)) As ISingleResult(Of SpMPSV2019_ZamestnanciResult)
		' Arguments after the MethodInfo must follow the declared parameter order, because they
		' are paired by position. True and False go out as 1 and 0, and passing Nothing sends
		' NULL, leaving the procedure to decide what that means.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pouzeZamestnanceSPracPomery)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2019_ZamestnanciResult))
	End Function

	''' <summary>
	''' The parameterless pattern continues here. Each call executes immediately and returns a
	''' fresh, single-use sequence.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2019CDS")>
	Public Function SpMPSV2019CDS() As ISingleResult(Of SpMPSV2019CDSResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2019CDSResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2019DS")>
	Public Function SpMPSV2019DS() As ISingleResult(Of SpMPSV2019DSResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2019DSResult))
	End Function

	''' <summary>
	''' FakVazane and FakVolne exist as separate procedures with separate result types. Their rows
	''' cannot be mixed in one typed list without mapping between the two types.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2019FakVazane")>
	Public Function SpMPSV2019FakVazane() As ISingleResult(Of SpMPSV2019FakVazaneResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2019FakVazaneResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2019FakVolne")>
	Public Function SpMPSV2019FakVolne() As ISingleResult(Of SpMPSV2019FakVolneResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2019FakVolneResult))
	End Function

	''' <summary>
	''' CHB, OA, ODL and TP follow for 2019, matching the 2018 set name for name.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2019CHB")>
	Public Function SpMPSV2019CHB() As ISingleResult(Of SpMPSV2019CHBResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2019CHBResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2019OA")>
	Public Function SpMPSV2019OA() As ISingleResult(Of SpMPSV2019OAResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2019OAResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2019ODL")>
	Public Function SpMPSV2019ODL() As ISingleResult(Of SpMPSV2019ODLResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2019ODLResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2019TP")>
	Public Function SpMPSV2019TP() As ISingleResult(Of SpMPSV2019TPResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2019TPResult))
	End Function

	''' <summary>
	''' The MPSV2020 group repeats the 2019 layout one for one, so the two groups can be changed
	''' side by side.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2020")>
	Public Function SpMPSV2020() As ISingleResult(Of SpMPSV2020Result)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2020Result))
	End Function

	''' <summary>
	''' This is the same Bit-parameter mapping as the 2019 variant, with the same rule that the .NET
	''' parameter name becomes the SQL parameter name.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2020_Zamestnanci")>
	Public Function SpMPSV2020_Zamestnanci(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal pouzeZamestnanceSPracPomery As System.Nullable(Of Boolean)) As ISingleResult(Of SpMPSV2020_ZamestnanciResult)
		' The single argument fills the procedure's only mapped parameter, and NULL is sent when
		' the argument is Nothing.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pouzeZamestnanceSPracPomery)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2020_ZamestnanciResult))
	End Function

	''' <summary>
	''' Parameterless again. The result type must stay aligned with the columns that
	''' dbo.spMPSV2020CDS returns.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2020CDS")>
	Public Function SpMPSV2020CDS() As ISingleResult(Of SpMPSV2020CDSResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2020CDSResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2020DS")>
	Public Function SpMPSV2020DS() As ISingleResult(Of SpMPSV2020DSResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2020DSResult))
	End Function

	''' <summary>
	''' This is the 2020 counterpart of the FakVazane and FakVolne pair, with the same split into
	''' two result types.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2020FakVazane")>
	Public Function SpMPSV2020FakVazane() As ISingleResult(Of SpMPSV2020FakVazaneResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2020FakVazaneResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2020FakVolne")>
	Public Function SpMPSV2020FakVolne() As ISingleResult(Of SpMPSV2020FakVolneResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2020FakVolneResult))
	End Function

	''' <summary>
	''' The remaining 2020 mappings follow the same shape as their 2019 counterparts.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2020CHB")>
	Public Function SpMPSV2020CHB() As ISingleResult(Of SpMPSV2020CHBResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2020CHBResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2020OA")>
	Public Function SpMPSV2020OA() As ISingleResult(Of SpMPSV2020OAResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2020OAResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2020ODL")>
	Public Function SpMPSV2020ODL() As ISingleResult(Of SpMPSV2020ODLResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2020ODLResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV2020TP")>
	Public Function SpMPSV2020TP() As ISingleResult(Of SpMPSV2020TPResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2020TPResult))
	End Function

	''' <summary>
	''' Unlike the year-suffixed methods, the 20XX variants take a rok argument, sent as an Int
	''' under the SQL parameter name rok. Nothing is sent as NULL, and how the procedure handles
	''' that is decided on the server.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV20XX")>
	Public Function SpMPSV20XX(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpMPSV20XXResult)
		' The rok argument is the only parameter passed, in the single position the mapping
		' declares.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), rok)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV20XXResult))
	End Function

	''' <summary>
	''' This mapping takes two parameters, and their declaration order defines the order in which
	''' values are paired with them.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV20XX_Zamestnanci")>
	Public Function SpMPSV20XX_Zamestnanci(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer),
		<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal pouzeZamestnanceSPracPomery As System.Nullable(Of Boolean)) As ISingleResult(Of SpMPSV20XX_ZamestnanciResult)
		' The order here is rok first, then pouzeZamestnanceSPracPomery, matching the declaration.
		' Swapping these two arguments would change what is sent, because values are paired with
		' parameters by position.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), rok, pouzeZamestnanceSPracPomery)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV20XX_ZamestnanciResult))
	End Function

	''' <summary>
	''' Each remaining 20XX mapping takes the same single rok argument as SpMPSV20XX.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV20XXCDS")>
	Public Function SpMPSV20XXCDS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpMPSV20XXCDSResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), rok)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV20XXCDSResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV20XXDS")>
	Public Function SpMPSV20XXDS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpMPSV20XXDSResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), rok)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV20XXDSResult))
	End Function

	''' <summary>
	''' Like the year-suffixed groups, the 20XX group keeps FakVazane and FakVolne apart with their
	''' own result types.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV20XXFakVazane")>
	Public Function SpMPSV20XXFakVazane(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpMPSV20XXFakVazaneResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), rok)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV20XXFakVazaneResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV20XXFakVolne")>
	Public Function SpMPSV20XXFakVolne(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpMPSV20XXFakVolneResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), rok)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV20XXFakVolneResult))
	End Function

	''' <summary>
	''' CHB, OA, ODL and TP for 20XX each forward rok and return their own row type.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV20XXCHB")>
	Public Function SpMPSV20XXCHB(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpMPSV20XXCHBResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), rok)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV20XXCHBResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV20XXOA")>
	Public Function SpMPSV20XXOA(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpMPSV20XXOAResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), rok)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV20XXOAResult))
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV20XXODL")>
	Public Function SpMPSV20XXODL(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpMPSV20XXODLResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), rok)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV20XXODLResult))
	End Function

	''' <summary>
	''' This is the last of the 20XX mappings. It uses the same rok-only signature and the same cast
	''' of the result sequence.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMPSV20XXTP")>
	Public Function SpMPSV20XXTP(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpMPSV20XXTPResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), rok)
		Return CType(result.ReturnValue, ISingleResult(Of SpMPSV20XXTPResult))
	End Function

	''' <summary>
	''' uzivatel is declared NVarChar(128), so it is sent as a Unicode string.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMsgAlert")>
	Public Function SpMsgAlert(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String) As ISingleResult(Of SpMsgAlertResult)
		' The only argument is uzivatel. A Nothing value is sent as NULL, and any filtering by
		' user happens inside the procedure.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), uzivatel)
		Return CType(result.ReturnValue, ISingleResult(Of SpMsgAlertResult))
	End Function

	''' <summary>
	''' This mapping has five inputs. uzivatel is Unicode, while entita, skupina1 and skupina2 are
	''' declared VarChar(50), so they are sent as non-Unicode strings.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMsgUdalosti")>
	Public Function SpMsgUdalosti(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal status As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(50)")> ByVal entita As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(50)")> ByVal skupina1 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(50)")> ByVal skupina2 As String) As ISingleResult(Of SpMsgUdalostiResult)
		' The five arguments are forwarded in declaration order: uzivatel, status, entita,
		' skupina1, skupina2. Any of them may be Nothing, which arrives as NULL.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), uzivatel, status, entita, skupina1, skupina2)
		Return CType(result.ReturnValue, ISingleResult(Of SpMsgUdalostiResult))
	End Function

	''' <summary>
	''' This mapping has the same user and status inputs as SpMsgUdalosti, but a klient Int replaces
	''' the three string filters.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMsgUdalostiKlient")>
	Public Function SpMsgUdalostiKlient(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal status As System.Nullable(Of Integer)) As ISingleResult(Of SpMsgUdalostiKlientResult)
		' status comes last here, after klient, which differs from SpMsgUdalosti, where status is
		' second.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), uzivatel, klient, status)
		Return CType(result.ReturnValue, ISingleResult(Of SpMsgUdalostiKlientResult))
	End Function

	''' <summary>
	''' This mapping has the same shape as SpMsgUdalostiKlient, with pracovnik in place of klient.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spMsgUdalostiPracovnik")>
	Public Function SpMsgUdalostiPracovnik(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal status As System.Nullable(Of Integer)) As ISingleResult(Of SpMsgUdalostiPracovnikResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), uzivatel, pracovnik, status)
		Return CType(result.ReturnValue, ISingleResult(Of SpMsgUdalostiPracovnikResult))
	End Function

	''' <summary>
	''' The ByRef value parameter is mapped as an output parameter. Its incoming value is sent along
	''' with pocitac and key, and the procedure's result is written back into it. The function
	''' itself returns the procedure's integer return code rather than rows.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spNactiNastaveni")>
	Public Function SpNactiNastaveni(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(100)")> ByVal pocitac As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(255)")> ByVal key As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(255)")> ByRef value As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		' value is passed in as well, so a caller's initial value reaches the procedure before
		' being overwritten on return.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pocitac, key, value)
		' GetParameterValue takes the zero-based position in the declared list: pocitac is 0, key
		' is 1 and value is 2. Inserting a parameter before value would require moving this index.
		value = CType(result.GetParameterValue(2), String)
		' With no row set, the return code is the only status signal the caller receives.
		Return CType(result.ReturnValue, Integer)
	End Function

	''' <summary>
	''' Here the ParameterAttribute Name values such as Klient and Cislo set the SQL parameter names
	''' explicitly, so the .NET parameter names can change freely without affecting the call.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spNajdiRACislo")>
	Public Function SpNajdiRACislo(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klient", DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Cislo", DbType:="Int")> ByRef cislo As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), klient, datum, cislo)
		' cislo sits at position 2 (klient 0, datum 1, cislo 2). It is copied back as a Nullable,
		' so it comes back as Nothing if the procedure leaves the output NULL.
		cislo = CType(result.GetParameterValue(2), System.Nullable(Of Integer))
		Return CType(result.ReturnValue, Integer)
	End Function

	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spNajdiRACislo2")>
	Public Function SpNajdiRACislo2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klient", DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Civilista", DbType:="Int")> ByVal civilista As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Cislo", DbType:="Int")> ByRef cislo As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		' This mapping has the same contract as SpNajdiRACislo, with an extra Civilista input
		' placed before Datum.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), klient, civilista, datum, cislo)
		' The extra parameter shifts the output index to 3: klient 0, civilista 1, datum 2, cislo
		' 3. Reading index 2 here would return the datum value instead.
		cislo = CType(result.GetParameterValue(3), System.Nullable(Of Integer))
		Return CType(result.ReturnValue, Integer)
	End Function

	''' <summary>
	''' There is only one DateTime input, and the result is the procedure's integer return code.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spNastavPlatnaRozhodnuti")>
	Public Function SpNastavPlatnaRozhodnuti(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		' datumDo is sent under the SQL name DatumDo, as set in its ParameterAttribute.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), datumDo)
		Return CType(result.ReturnValue, Integer)
	End Function

	''' <summary>
	''' The naming is mixed: Nazev and Hodnota carry explicit SQL names, while pravo has none and is
	''' sent as pravo, so only that parameter's .NET name is tied to the server.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spNastavPravo")>
	Public Function SpNastavPravo(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Nazev", DbType:="NVarChar(128)")> ByVal nazev As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal pravo As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Hodnota", DbType:="Bit")> ByVal hodnota As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		' hodnota is declared Bit, so True and False go out as 1 and 0 and Nothing goes out as
		' NULL.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), nazev, pravo, hodnota)
		Return CType(result.ReturnValue, Integer)
	End Function

	''' <summary>
	''' This call returns rows for one PracovnikID between DatumOd and DatumDo. Whether the range
	''' ends are inclusive is decided by the procedure.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spObedPracovnika")>
	Public Function SpObedPracovnika(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PracovnikID", DbType:="Int")> ByVal pracovnikID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpObedPracovnikaResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), pracovnikID, datumOd, datumDo)
		Return CType(result.ReturnValue, ISingleResult(Of SpObedPracovnikaResult))
	End Function

	''' <summary>
	''' This is the same date-range pair as SpObedPracovnika, without the worker filter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spObedyPoOkrscichStat")>
	Public Function SpObedyPoOkrscichStat(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpObedyPoOkrscichStatResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), datumOd, datumDo)
		Return CType(result.ReturnValue, ISingleResult(Of SpObedyPoOkrscichStatResult))
	End Function

	''' <summary>
	''' cas is a ByRef SmallInt mapped to a Nullable Short. Its input value is sent and then
	''' replaced by the procedure's output.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spOdhadyUpdate")>
	Public Function SpOdhadyUpdate(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ID", DbType:="Int")> ByVal iD As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Cas", DbType:="SmallInt")> ByRef cas As System.Nullable(Of Short)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		' The arguments are ID first, then cas, so the output sits at position 1.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), iD, cas)
		' Index 1 is cas. An output outside the Short range could not come back through a SmallInt
		' parameter in the first place.
		cas = CType(result.GetParameterValue(1), System.Nullable(Of Short))
		Return CType(result.ReturnValue, Integer)
	End Function

	''' <summary>
	''' zdrojOdprac is declared VarChar(MAX), so the string is not length-limited by the mapping,
	''' and its content is interpreted only by the procedure.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spOdpracHromadneKopie")>
	Public Function SpOdpracHromadneKopie(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(MAX)")> ByVal zdrojOdprac As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		' Only the integer return code comes back, so the caller must check it to learn how the
		' copy went.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), zdrojOdprac, datum)
		Return CType(result.ReturnValue, Integer)
	End Function

	''' <summary>
	''' Both inputs are VarChar(MAX) strings passed in declaration order, zdrojOdprac then
	''' cilPracovnici.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spOdpracHromadneKopiePracovnik")>
	Public Function SpOdpracHromadneKopiePracovnik(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(MAX)")> ByVal zdrojOdprac As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(MAX)")> ByVal cilPracovnici As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), zdrojOdprac, cilPracovnici)
		Return CType(result.ReturnValue, Integer)
	End Function

	''' <summary>
	''' cast_dne is declared NVarChar(1), a single Unicode character. odprac and klient are Int
	''' values that may be Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spOdpracKlientAdd")>
	Public Function SpOdpracKlientAdd(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal odprac As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(1)")> ByVal cast_dne As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		' The arguments are forwarded in order as odprac, klient, cast_dne, and only the return
		' code is returned.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), odprac, klient, cast_dne)
		Return CType(result.ReturnValue, Integer)
	End Function

	''' <summary>
	''' This mapping has the same odprac and cast_dne inputs as SpOdpracKlientAdd, but takes an
	''' oznacene string declared VarChar(8000) in place of a single klient value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spOdpracKlientSet")>
	Public Function SpOdpracKlientSet(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal odprac As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal oznacene As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(1)")> ByVal cast_dne As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		' oznacene occupies the middle position, between odprac and cast_dne, matching the
		' declaration order.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), odprac, oznacene, cast_dne)
		' As with the other non-row mappings, the integer return code is the caller's only result.
		Return CType(result.ReturnValue, Integer)
	End Function

End Class
