' Maps SQL Server stored procedures onto typed methods of the LINQ to SQL data context, so callers
' invoke each procedure like an ordinary function. Every method has the same shape: it passes its
' own MethodInfo and its arguments to ExecuteMethodCall, which reads the Function and Parameter
' attributes to build the command. The result is then shaped in one of three ways: the procedure's
' integer return code, a single typed row set, or a multiple-result reader. Methods with ByRef
' parameters also copy output values back to the caller after the call. No state is kept between
' calls beyond what the DataContext itself holds.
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
	
	''' <summary>
	''' The Function attribute names the stored procedure that ExecuteMethodCall runs. The Parameter
	''' attribute on the return type makes the Integer the procedure's RETURN code rather than a row
	''' value.
	''' </summary>
	<[Function](Name:="dbo.spOdpracZpracujQR")>  _
	Public Function SpOdpracZpracujQR(<Parameter(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal kod As System.Nullable(Of Integer), <Parameter(DbType:="Float")> ByVal lat As System.Nullable(Of Double), <Parameter(DbType:="Float")> ByVal lng As System.Nullable(Of Double), <Parameter(DbType:="Int")> ByRef vysledek As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		' GetCurrentMethod must be called here, inside the mapped method itself, so that
		' reflection returns this method's attributes. Moving the call into a shared helper would
		' hand ExecuteMethodCall the helper's MethodInfo instead. The arguments must be listed in
		' the same order as the method's parameters, because the mapping is positional.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), pracovnik, kod, lat, lng, vysledek)
		' The ByRef vysledek is sent as an input-output parameter. Its new value is read back by
		' its zero-based position in the parameter list: pracovnik 0, kod 1, lat 2, lng 3,
		' vysledek 4. Without this assignment the caller would keep the value it passed in.
		vysledek = CType(result.GetParameterValue(4),System.Nullable(Of Integer))
		' The result's ReturnValue holds the procedure's RETURN code, which is converted to
		' Integer for the caller.
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' Takes one Int id and returns only the procedure's RETURN code; no rows are mapped. The
	''' explicit Name "Klient" sets the SQL parameter name, independent of the VB parameter's
	''' casing.
	''' </summary>
	<[Function](Name:="dbo.spOdstranKlienta")>  _
	Public Function SpOdstranKlienta(<Parameter(Name:="Klient", DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		' Passing Nothing for klient sends SQL NULL; how the procedure treats that is decided on
		' the server side.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), klient)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' The DatumOd and DatumDo bounds are passed as DateTime, and okrsek as VarChar(200). Only the
	''' RETURN code comes back to the caller.
	''' </summary>
	<[Function](Name:="dbo.spOdstranPeci")>  _
	Public Function SpOdstranPeci(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' The single NVarChar(128) argument is bound under the SQL name NAZEV, as given by the Name
	''' setting, whatever the VB identifier is called.
	''' </summary>
	<[Function](Name:="dbo.spODSTRANPRAVA")>  _
	Public Function SpODSTRANPRAVA(<Parameter(Name:="NAZEV", DbType:="NVarChar(128)")> ByVal nAZEV As String) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), nAZEV)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' Same pattern as the other single-id procedures: one nullable Int in, RETURN code out.
	''' </summary>
	<[Function](Name:="dbo.spOdstranRozhodnuti")>  _
	Public Function SpOdstranRozhodnuti(<Parameter(Name:="RozhodnutiID", DbType:="Int")> ByVal rozhodnutiID As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), rozhodnutiID)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' Binds ukonyID to the SQL parameter UkonyID and returns the procedure's integer return code.
	''' </summary>
	<[Function](Name:="dbo.spOdstranUkony")>  _
	Public Function SpOdstranUkony(<Parameter(Name:="UkonyID", DbType:="Int")> ByVal ukonyID As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), ukonyID)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' The two ResultType attributes declare the row shapes the procedure can produce. The caller
	''' reads them from the returned IMultipleResults with GetResult(Of T), in the order the
	''' procedure emits them.
	''' </summary>
	<[Function](Name:="dbo.spPecAppkaKlientiHledej2")>  _
	<ResultType(GetType(SpPecAppkaKlientiHledej2Result1))>  _
	<ResultType(GetType(SpPecAppkaKlientiHledej2Result2))>  _
	Public Function SpPecAppkaKlientiHledej2(<Parameter(DbType:="VarChar(36)")> ByVal hledej As String, <Parameter(DbType:="Int")> ByRef pocet As System.Nullable(Of Integer)) As IMultipleResults
		' hledej is limited to VarChar(36) by its mapping. pocet is ByRef, so it is sent as an
		' input-output parameter.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), hledej, pocet)
		' pocet is the second method parameter, so its output value is read back at index 1.
		pocet = CType(result.GetParameterValue(1),System.Nullable(Of Integer))
		' The caller receives an IMultipleResults, which must be disposed after its row sets have
		' been read.
		Return CType(result.ReturnValue,IMultipleResults)
	End Function
	
	''' <summary>
	''' Returns a typed row set. ISingleResult is backed by a data reader, so it can be enumerated
	''' only once; callers that need the rows again should copy them into a list first.
	''' </summary>
	<[Function](Name:="dbo.spPecAppkaKlientQR")>  _
	Public Function SpPecAppkaKlientQR(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As ISingleResult(Of SpPecAppkaKlientQRResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), klient)
		Return CType(result.ReturnValue,ISingleResult(Of SpPecAppkaKlientQRResult))
	End Function
	
	''' <summary>
	''' Same shape as SpPecAppkaKlientQR, but it takes the pracovnik id and returns
	''' SpPecAppkaPracovnikQRResult rows.
	''' </summary>
	<[Function](Name:="dbo.spPecAppkaPracovnikQR")>  _
	Public Function SpPecAppkaPracovnikQR(<Parameter(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As ISingleResult(Of SpPecAppkaPracovnikQRResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), pracovnik)
		Return CType(result.ReturnValue,ISingleResult(Of SpPecAppkaPracovnikQRResult))
	End Function
	
	''' <summary>
	''' None of these parameters has a Name setting, so the SQL parameters take the VB names:
	''' datumOd, datumDo, klient, skupina1 and skupina2. Renaming a VB parameter therefore changes
	''' the SQL name that is bound.
	''' </summary>
	<[Function](Name:="dbo.spPeceDleKlienta")>  _
	Public Function SpPeceDleKlienta(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="VarChar(50)")> ByVal skupina1 As String, <Parameter(DbType:="VarChar(50)")> ByVal skupina2 As String) As ISingleResult(Of SpPeceDleKlientaResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, klient, skupina1, skupina2)
		Return CType(result.ReturnValue,ISingleResult(Of SpPeceDleKlientaResult))
	End Function
	
	''' <summary>
	''' This differs from SpPeceDleKlienta only in the third argument, pecovatelka instead of
	''' klient, and in its result row type.
	''' </summary>
	<[Function](Name:="dbo.spPeceKlienti")>  _
	Public Function SpPeceKlienti(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(DbType:="Int")> ByVal pecovatelka As System.Nullable(Of Integer), <Parameter(DbType:="VarChar(50)")> ByVal skupina1 As String, <Parameter(DbType:="VarChar(50)")> ByVal skupina2 As String) As ISingleResult(Of SpPeceKlientiResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, pecovatelka, skupina1, skupina2)
		Return CType(result.ReturnValue,ISingleResult(Of SpPeceKlientiResult))
	End Function
	
	''' <summary>
	''' Takes only the date range and returns SpPeceKlientiSeznamResult rows.
	''' </summary>
	<[Function](Name:="dbo.spPeceKlientiSeznam")>  _
	Public Function SpPeceKlientiSeznam(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPeceKlientiSeznamResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPeceKlientiSeznamResult))
	End Function
	
	''' <summary>
	''' Takes only the date range and returns SpPecePecovatelkyResult rows.
	''' </summary>
	<[Function](Name:="dbo.spPecePecovatelky")>  _
	Public Function SpPecePecovatelky(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPecePecovatelkyResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPecePecovatelkyResult))
	End Function
	
	''' <summary>
	''' datumdo has no Name setting, so it binds as the lowercase parameter datumdo, while the other
	''' two use the explicit names DatumOd and Filtrtext. This method returns just the RETURN code,
	''' whereas SpPeceVObdobi2 returns rows.
	''' </summary>
	<[Function](Name:="dbo.spPeceVObdobi")>  _
	Public Function SpPeceVObdobi(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumdo As System.Nullable(Of Date), <Parameter(Name:="Filtrtext", DbType:="VarChar(8000)")> ByVal filtrtext As String) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumdo, filtrtext)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' This variant takes a KlientID instead of a text filter and returns a typed row set rather
	''' than a return code.
	''' </summary>
	<[Function](Name:="dbo.spPeceVObdobi2")>  _
	Public Function SpPeceVObdobi2(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumdo As System.Nullable(Of Date), <Parameter(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer)) As ISingleResult(Of SpPeceVObdobi2Result)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumdo, klientID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPeceVObdobi2Result))
	End Function
	
	''' <summary>
	''' The method has two output parameters, vysledek and pracovnik. zpracovano is mapped as Bit,
	''' so True or False becomes 1 or 0, and Nothing becomes NULL.
	''' </summary>
	<[Function](Name:="dbo.spPeceZpracujFoto")>  _
	Public Function SpPeceZpracujFoto(<Parameter(DbType:="NVarChar(128)")> ByVal username As String, <Parameter(DbType:="NVarChar(128)")> ByVal bardata1 As String, <Parameter(DbType:="NVarChar(128)")> ByVal bardata2 As String, <Parameter(DbType:="Float")> ByVal lat As System.Nullable(Of Double), <Parameter(DbType:="Float")> ByVal lng As System.Nullable(Of Double), <Parameter(DbType:="Bit")> ByVal zpracovano As System.Nullable(Of Boolean), <Parameter(DbType:="Int")> ByRef vysledek As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByRef pracovnik As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		' There are eight arguments in declaration order, so the output positions are: username 0,
		' bardata1 1, bardata2 2, lat 3, lng 4, zpracovano 5, vysledek 6, pracovnik 7.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), username, bardata1, bardata2, lat, lng, zpracovano, vysledek, pracovnik)
		' Reads the outputs from indices 6 and 7, which follow from the positions listed above.
		' Adding or reordering a parameter requires shifting these indices to match.
		vysledek = CType(result.GetParameterValue(6),System.Nullable(Of Integer))
		pracovnik = CType(result.GetParameterValue(7),System.Nullable(Of Integer))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' Same output pattern as SpPeceZpracujFoto, but with a single bardata argument and no
	''' zpracovano, so the outputs are the fifth and sixth parameters.
	''' </summary>
	<[Function](Name:="dbo.spPeceZpracujQR")>  _
	Public Function SpPeceZpracujQR(<Parameter(DbType:="NVarChar(128)")> ByVal username As String, <Parameter(DbType:="NVarChar(128)")> ByVal bardata As String, <Parameter(DbType:="Float")> ByVal lat As System.Nullable(Of Double), <Parameter(DbType:="Float")> ByVal lng As System.Nullable(Of Double), <Parameter(DbType:="Int")> ByRef vysledek As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByRef pracovnik As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), username, bardata, lat, lng, vysledek, pracovnik)
		' The positions are username 0, bardata 1, lat 2, lng 3, so vysledek is read from index 4
		' and pracovnik from index 5.
		vysledek = CType(result.GetParameterValue(4),System.Nullable(Of Integer))
		pracovnik = CType(result.GetParameterValue(5),System.Nullable(Of Integer))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' An extra Int cas is inserted before lat, which shifts both output parameters one place later
	''' than in SpPeceZpracujQR.
	''' </summary>
	<[Function](Name:="dbo.spPeceZpracujQRCas")>  _
	Public Function SpPeceZpracujQRCas(<Parameter(DbType:="NVarChar(128)")> ByVal username As String, <Parameter(DbType:="NVarChar(128)")> ByVal bardata As String, <Parameter(DbType:="Int")> ByVal cas As System.Nullable(Of Integer), <Parameter(DbType:="Float")> ByVal lat As System.Nullable(Of Double), <Parameter(DbType:="Float")> ByVal lng As System.Nullable(Of Double), <Parameter(DbType:="Int")> ByRef vysledek As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByRef pracovnik As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), username, bardata, cas, lat, lng, vysledek, pracovnik)
		' With cas at index 2, lat and lng fall at 3 and 4. That puts vysledek at 5 and pracovnik
		' at 6.
		vysledek = CType(result.GetParameterValue(5),System.Nullable(Of Integer))
		pracovnik = CType(result.GetParameterValue(6),System.Nullable(Of Integer))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' bardata is mapped as NVarChar(MAX) here, so it can carry more text than the NVarChar(128)
	''' used by the single-code methods. The output indices stay at 4 and 5 because the parameter
	''' order matches SpPeceZpracujQR.
	''' </summary>
	<[Function](Name:="dbo.spPeceZpracujQRMulti")>  _
	Public Function SpPeceZpracujQRMulti(<Parameter(DbType:="NVarChar(128)")> ByVal username As String, <Parameter(DbType:="NVarChar(MAX)")> ByVal bardata As String, <Parameter(DbType:="Float")> ByVal lat As System.Nullable(Of Double), <Parameter(DbType:="Float")> ByVal lng As System.Nullable(Of Double), <Parameter(DbType:="Int")> ByRef vysledek As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByRef pracovnik As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), username, bardata, lat, lng, vysledek, pracovnik)
		vysledek = CType(result.GetParameterValue(4),System.Nullable(Of Integer))
		pracovnik = CType(result.GetParameterValue(5),System.Nullable(Of Integer))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' The C# and VB signatures are identical to SpPeceZpracujQRMulti; only the Function name
	''' differs, so the two calls reach different procedures with the same argument binding.
	''' </summary>
	<[Function](Name:="dbo.spPeceZpracujQRMultiReversed")>  _
	Public Function SpPeceZpracujQRMultiReversed(<Parameter(DbType:="NVarChar(128)")> ByVal username As String, <Parameter(DbType:="NVarChar(MAX)")> ByVal bardata As String, <Parameter(DbType:="Float")> ByVal lat As System.Nullable(Of Double), <Parameter(DbType:="Float")> ByVal lng As System.Nullable(Of Double), <Parameter(DbType:="Int")> ByRef vysledek As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByRef pracovnik As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), username, bardata, lat, lng, vysledek, pracovnik)
		vysledek = CType(result.GetParameterValue(4),System.Nullable(Of Integer))
		pracovnik = CType(result.GetParameterValue(5),System.Nullable(Of Integer))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' klient and an NText zaznam come between bardata and the coordinates. This pushes vysledek
	''' and pracovnik to positions 6 and 7.
	''' </summary>
	<[Function](Name:="dbo.spPeceZpracujQRZaznam")>  _
	Public Function SpPeceZpracujQRZaznam(<Parameter(DbType:="NVarChar(128)")> ByVal username As String, <Parameter(DbType:="NVarChar(128)")> ByVal bardata As String, <Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="NText")> ByVal zaznam As String, <Parameter(DbType:="Float")> ByVal lat As System.Nullable(Of Double), <Parameter(DbType:="Float")> ByVal lng As System.Nullable(Of Double), <Parameter(DbType:="Int")> ByRef vysledek As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByRef pracovnik As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), username, bardata, klient, zaznam, lat, lng, vysledek, pracovnik)
		' The positions are username 0, bardata 1, klient 2, zaznam 3, lat 4, lng 5, so the
		' outputs are read from indices 6 and 7.
		vysledek = CType(result.GetParameterValue(6),System.Nullable(Of Integer))
		pracovnik = CType(result.GetParameterValue(7),System.Nullable(Of Integer))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	''' <summary>
	''' Takes a DatumOd–DatumDo range and returns SpPlachtaCivilistuResult rows, to be enumerated
	''' once.
	''' </summary>
	<[Function](Name:="dbo.spPlachtaCivilistu")>  _
	Public Function SpPlachtaCivilistu(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPlachtaCivilistuResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPlachtaCivilistuResult))
	End Function
	
	''' <summary>
	''' SeznamID is passed as a single VarChar(8000) string, so any list of ids must be formatted
	''' into one string by the caller. Its format is decided by the procedure.
	''' </summary>
	<[Function](Name:="dbo.spPlachtaCivilistuPrehledTisk")>  _
	Public Function SpPlachtaCivilistuPrehledTisk(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPlachtaCivilistuPrehledTiskResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPlachtaCivilistuPrehledTiskResult))
	End Function
	
	''' <summary>
	''' Takes the same two-date signature as SpPlachtaCivilistu but maps to a separate procedure and
	''' result type.
	''' </summary>
	<[Function](Name:="dbo.spPlachtaCivilistuTisk")>  _
	Public Function SpPlachtaCivilistuTisk(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPlachtaCivilistuTiskResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPlachtaCivilistuTiskResult))
	End Function
	
	''' <summary>
	''' razeni is mapped as TinyInt, so Nothing or a Byte value in the range 0–255 is all that can
	''' be sent. ukon has no Name setting and binds as ukon, while the rest use their capitalised
	''' names.
	''' </summary>
	<[Function](Name:="dbo.spPlachtaKlientu")>  _
	Public Function SpPlachtaKlientu(<Parameter(Name:="Trasa", DbType:="Int")> ByVal trasa As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal ukon As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Razeni", DbType:="TinyInt")> ByVal razeni As System.Nullable(Of Byte), <Parameter(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As ISingleResult(Of SpPlachtaKlientuResult)
		' The argument order here is trasa, ukon, datumOd, datumDo, razeni, okrsek, matching this
		' signature. It differs from SpPlachtaKlientuTisk, which takes ukon last.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), trasa, ukon, datumOd, datumDo, razeni, okrsek)
		Return CType(result.ReturnValue,ISingleResult(Of SpPlachtaKlientuResult))
	End Function
	
	''' <summary>
	''' CisObeda replaces Trasa and ukon compared with SpPlachtaKlientu. The remaining date, TinyInt
	''' razeni and VarChar(200) okrsek parameters are bound the same way.
	''' </summary>
	<[Function](Name:="dbo.spPlachtaKlientuDleTypu")>  _
	Public Function SpPlachtaKlientuDleTypu(<Parameter(Name:="CisObeda", DbType:="Int")> ByVal cisObeda As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Razeni", DbType:="TinyInt")> ByVal razeni As System.Nullable(Of Byte), <Parameter(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As ISingleResult(Of SpPlachtaKlientuDleTypuResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), cisObeda, datumOd, datumDo, razeni, okrsek)
		Return CType(result.ReturnValue,ISingleResult(Of SpPlachtaKlientuDleTypuResult))
	End Function
	
	''' <summary>
	''' Has the same parameters as SpPlachtaKlientuDleTypu but calls a different procedure and maps
	''' rows to SpPlachtaKlientuDleTypuTiskResult.
	''' </summary>
	<[Function](Name:="dbo.spPlachtaKlientuDleTypuTisk")>  _
	Public Function SpPlachtaKlientuDleTypuTisk(<Parameter(Name:="CisObeda", DbType:="Int")> ByVal cisObeda As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Razeni", DbType:="TinyInt")> ByVal razeni As System.Nullable(Of Byte), <Parameter(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As ISingleResult(Of SpPlachtaKlientuDleTypuTiskResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), cisObeda, datumOd, datumDo, razeni, okrsek)
		Return CType(result.ReturnValue,ISingleResult(Of SpPlachtaKlientuDleTypuTiskResult))
	End Function
	
	''' <summary>
	''' Has the same parameters again, returning SpPlachtaKlientuDleTypuTiskAdresyResult rows from
	''' its own procedure.
	''' </summary>
	<[Function](Name:="dbo.spPlachtaKlientuDleTypuTiskAdresy")>  _
	Public Function SpPlachtaKlientuDleTypuTiskAdresy(<Parameter(Name:="CisObeda", DbType:="Int")> ByVal cisObeda As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Razeni", DbType:="TinyInt")> ByVal razeni As System.Nullable(Of Byte), <Parameter(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As ISingleResult(Of SpPlachtaKlientuDleTypuTiskAdresyResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), cisObeda, datumOd, datumDo, razeni, okrsek)
		Return CType(result.ReturnValue,ISingleResult(Of SpPlachtaKlientuDleTypuTiskAdresyResult))
	End Function
	
	''' <summary>
	''' Like SpPlachtaCivilistuPrehledTisk, it passes the id list as one VarChar(8000) SeznamID
	''' string together with the date range.
	''' </summary>
	<[Function](Name:="dbo.spPlachtaKlientuPrehledTisk")>  _
	Public Function SpPlachtaKlientuPrehledTisk(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPlachtaKlientuPrehledTiskResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPlachtaKlientuPrehledTiskResult))
	End Function
	
	''' <summary>
	''' Here ukon is the last parameter, after okrsek, unlike in SpPlachtaKlientu. Callers using
	''' positional arguments must follow this order.
	''' </summary>
	<[Function](Name:="dbo.spPlachtaKlientuTisk")>  _
	Public Function SpPlachtaKlientuTisk(<Parameter(Name:="Trasa", DbType:="Int")> ByVal trasa As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Razeni", DbType:="TinyInt")> ByVal razeni As System.Nullable(Of Byte), <Parameter(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Parameter(DbType:="Int")> ByVal ukon As System.Nullable(Of Integer)) As ISingleResult(Of SpPlachtaKlientuTiskResult)
		' The argument list passes ukon last so that it lines up with the method signature. Since
		' binding is positional, putting it second here would send the wrong values to the wrong
		' parameters.
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,MethodInfo), trasa, datumOd, datumDo, razeni, okrsek, ukon)
		Return CType(result.ReturnValue,ISingleResult(Of SpPlachtaKlientuTiskResult))
	End Function
End Class
