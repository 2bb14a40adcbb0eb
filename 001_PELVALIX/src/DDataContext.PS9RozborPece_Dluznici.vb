' Exposes a set of SQL Server stored procedures as typed methods on the LINQ to SQL data context,
' so callers run a report or lookup with one method call instead of building commands by hand.
' Every method follows the same path: FunctionAttribute names the procedure, the
' ParameterAttribute on each argument sets the SQL parameter name and type, and ExecuteMethodCall
' reads that metadata from the running method. ExecuteMethodCall then binds the supplied values in
' order and returns rows as an ISingleResult of a matching result class. The methods share no
' state beyond the context's connection, and no call order is required between them.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection

Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext
	
    ''' <summary>
    ''' The procedure name in FunctionAttribute is what actually runs on the server; the VB method
    ''' name is only used to locate this metadata. Renaming the method is harmless, but changing
    ''' this string switches procedures.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9CisZpusobyPlaceni")>
    Public Function SpPS9CisZpusobyPlaceni() As ISingleResult(Of SpPS9CisZpusobyPlaceniResult)
        ' MethodInfo.GetCurrentMethod must stay inside the mapped method itself. If this call
        ' moved into a shared helper, ExecuteMethodCall would look for FunctionAttribute on the
        ' helper and the mapping would fail. With no arguments after the MethodInfo, the procedure
        ' is called with no parameters.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue, ISingleResult(Of SpPS9CisZpusobyPlaceniResult))
    End Function

    ''' <summary>
    ''' A single Nullable date is the only input; passing Nothing sends a database NULL for Datum
    ''' rather than a default date.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9DenniObedyCivilisti")>
    Public Function SpPS9DenniObedyCivilisti(<ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As Nullable(Of DateTime)) As ISingleResult(Of SpPS9DenniObedyCivilistiResult)
        ' The argument list after the MethodInfo is positional: each value is matched to the
        ' method's declared parameters in order. Adding a parameter to the signature without
        ' adding it here breaks the call.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum).ReturnValue, ISingleResult(Of SpPS9DenniObedyCivilistiResult))
    End Function

    ''' <summary>
    ''' Datum and Okrsek both go to the procedure. Okrsek is declared as VarChar(200) here, while
    ''' several other methods declare Okrsek as VarChar(100), so the declared size differs per
    ''' procedure.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9DenniObedyKlienti")>
    Public Function SpPS9DenniObedyKlienti(<ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As Nullable(Of DateTime), <ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As ISingleResult(Of SpPS9DenniObedyKlientiResult)
        ' Values pass in the order datum then okrsek, matching the signature; swapping them would
        ' bind a string to the DateTime parameter.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum, okrsek).ReturnValue, ISingleResult(Of SpPS9DenniObedyKlientiResult))
    End Function

    ''' <summary>
    ''' Same shape as SpPS9DenniObedyCivilisti, with one nullable date and a different procedure and
    ''' result row class.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9DenniObedyPracovnici")>
    Public Function SpPS9DenniObedyPracovnici(<ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As Nullable(Of DateTime)) As ISingleResult(Of SpPS9DenniObedyPracovniciResult)
        ' The returned ISingleResult streams rows from an open reader, so it can be enumerated
        ' only once, and the context must still be alive while it is read.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum).ReturnValue, ISingleResult(Of SpPS9DenniObedyPracovniciResult))
    End Function

    ''' <summary>
    ''' Okrsek is the only filter; Nothing is sent as NULL, and what NULL means is decided inside
    ''' the procedure.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9IPP")>
    Public Function SpPS9IPP(<ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String) As ISingleResult(Of SpPS9IPPResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), okrsek).ReturnValue, ISingleResult(Of SpPS9IPPResult))
    End Function

    ''' <summary>
    ''' Sixteen parameters are declared, one Int status and fifteen strings, and all sixteen are
    ''' forwarded below in the same order. Each string is sent as a VarChar of the declared size.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPs9Klienti")>
    Public Function SpPs9Klienti(<ParameterAttribute(Name:="Status", DbType:="Int")> ByVal status As Nullable(Of Integer), <ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String, <ParameterAttribute(Name:="Klicovy", DbType:="VarChar(100)")> ByVal klicovy As String, <ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(100)")> ByVal pecovatelka As String, <ParameterAttribute(Name:="Trasavs", DbType:="VarChar(150)")> ByVal trasavs As String, <ParameterAttribute(Name:="DPS", DbType:="VarChar(150)")> ByVal dPS As String, <ParameterAttribute(Name:="Ulice", DbType:="VarChar(100)")> ByVal ulice As String, <ParameterAttribute(Name:="PSC", DbType:="VarChar(100)")> ByVal pSC As String, <ParameterAttribute(Name:="Mesto", DbType:="VarChar(100)")> ByVal mesto As String, <ParameterAttribute(Name:="Lekar", DbType:="VarChar(100)")> ByVal lekar As String, <ParameterAttribute(Name:="Klic", DbType:="VarChar(150)")> ByVal klic As String, <ParameterAttribute(Name:="Ukon", DbType:="VarChar(150)")> ByVal ukon As String, <ParameterAttribute(Name:="PouzeUkon", DbType:="VarChar(150)")> ByVal pouzeUkon As String, <ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String, <ParameterAttribute(Name:="SKUPINA1", DbType:="VarChar(255)")> ByVal sKUPINA1 As String, <ParameterAttribute(Name:="SKUPINA2", DbType:="VarChar(255)")> ByVal sKUPINA2 As String) As ISingleResult(Of SpPs9KlientiResult)
        ' DirectCast is used here while most methods use CType; for this interface result both
        ' perform the same reference cast. The sixteen values must appear in exactly the order of
        ' the signature, status first and sKUPINA2 last, because binding is by position.
        Return DirectCast(Me.ExecuteMethodCall(Me, DirectCast(MethodInfo.GetCurrentMethod, MethodInfo), status, okrsek, klicovy, pecovatelka, trasavs, dPS, ulice, pSC, mesto, lekar, klic, ukon, pouzeUkon, donator, sKUPINA1, sKUPINA2).ReturnValue, ISingleResult(Of SpPs9KlientiResult))
    End Function
	
    ''' <summary>
    ''' Identical signature to SpPs9Klienti; only the procedure name and the result row class
    ''' differ. Any change to one parameter list should be checked against the other.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPs9KlientiLight")>
    Public Function SpPs9KlientiLight(<ParameterAttribute(Name:="Status", DbType:="Int")> ByVal status As Nullable(Of Integer), <ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String, <ParameterAttribute(Name:="Klicovy", DbType:="VarChar(100)")> ByVal klicovy As String, <ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(100)")> ByVal pecovatelka As String, <ParameterAttribute(Name:="Trasavs", DbType:="VarChar(150)")> ByVal trasavs As String, <ParameterAttribute(Name:="DPS", DbType:="VarChar(150)")> ByVal dPS As String, <ParameterAttribute(Name:="Ulice", DbType:="VarChar(100)")> ByVal ulice As String, <ParameterAttribute(Name:="PSC", DbType:="VarChar(100)")> ByVal pSC As String, <ParameterAttribute(Name:="Mesto", DbType:="VarChar(100)")> ByVal mesto As String, <ParameterAttribute(Name:="Lekar", DbType:="VarChar(100)")> ByVal lekar As String, <ParameterAttribute(Name:="Klic", DbType:="VarChar(150)")> ByVal klic As String, <ParameterAttribute(Name:="Ukon", DbType:="VarChar(150)")> ByVal ukon As String, <ParameterAttribute(Name:="PouzeUkon", DbType:="VarChar(150)")> ByVal pouzeUkon As String, <ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String, <ParameterAttribute(Name:="SKUPINA1", DbType:="VarChar(255)")> ByVal sKUPINA1 As String, <ParameterAttribute(Name:="SKUPINA2", DbType:="VarChar(255)")> ByVal sKUPINA2 As String) As ISingleResult(Of SpPs9KlientiLightResult)
        ' Forwards the same sixteen arguments in the same order as SpPs9Klienti, so the two calls
        ' stay interchangeable for callers apart from the row type.
        Return DirectCast(Me.ExecuteMethodCall(Me, DirectCast(MethodInfo.GetCurrentMethod, MethodInfo), status, okrsek, klicovy, pecovatelka, trasavs, dPS, ulice, pSC, mesto, lekar, klic, ukon, pouzeUkon, donator, sKUPINA1, sKUPINA2).ReturnValue, ISingleResult(Of SpPs9KlientiLightResult))
    End Function

    ''' <summary>
    ''' Takes a client identifier and an upper date bound; there is no lower date parameter, so any
    ''' start of the range is determined by the procedure.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9ObedoveUkony")>
    Public Function SpPS9ObedoveUkony(<ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As Nullable(Of Integer), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime)) As ISingleResult(Of SpPS9ObedoveUkonyResult)
        ' KlientID and DatumDo are passed as nullable values, so either may be sent as NULL.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumDo).ReturnValue, ISingleResult(Of SpPS9ObedoveUkonyResult))
    End Function

    ''' <summary>
    ''' A date range plus Okrsek; the order DatumOd, DatumDo, Okrsek is also the order of arguments
    ''' passed below.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9OdebraneObedy")>
    Public Function SpPS9OdebraneObedy(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String) As ISingleResult(Of SpPS9OdebraneObedyResult)
        ' If DatumOd is later than DatumDo, nothing here checks it; the values reach the procedure
        ' unchanged.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek).ReturnValue, ISingleResult(Of SpPS9OdebraneObedyResult))
    End Function

    ''' <summary>
    ''' The date range comes first and KlientID last; SpPS9Opisproklienta2 uses the same range but
    ''' filters by Okrsek as VarChar(255) instead.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9Opisproklienta1")>
    Public Function SpPS9Opisproklienta1(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As Nullable(Of Integer)) As ISingleResult(Of SpPS9Opisproklienta1Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, klientID).ReturnValue, ISingleResult(Of SpPS9Opisproklienta1Result))
    End Function

    ''' <summary>
    ''' The second variant swaps the Int client filter for a VarChar(255) Okrsek filter while
    ''' keeping the two date parameters first.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9Opisproklienta2")>
    Public Function SpPS9Opisproklienta2(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="Okrsek", DbType:="VarChar(255)")> ByVal okrsek As String) As ISingleResult(Of SpPS9Opisproklienta2Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek).ReturnValue, ISingleResult(Of SpPS9Opisproklienta2Result))
    End Function

    ''' <summary>
    ''' Neither ParameterAttribute sets Name, so the SQL parameter names are taken from the VB
    ''' parameter names datumOd and datumDo. Renaming these VB parameters changes the names sent to
    ''' the server.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPs9PocetNasnimanychKoduDlePracovnikaAObdobi")>
    Public Function SpPs9PocetNasnimanychKoduDlePracovnikaAObdobi(<ParameterAttribute(DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime)) As ISingleResult(Of SpPs9PocetNasnimanychKoduDlePracovnikaAObdobiResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue, ISingleResult(Of SpPs9PocetNasnimanychKoduDlePracovnikaAObdobiResult))
    End Function

    ''' <summary>
    ''' Razeni and Filtr map TinyInt to Nullable(Of Byte), so only 0 to 255 or Nothing can be
    ''' passed. For example, a caller cannot pass 300 without a compile or conversion error before
    ''' any SQL runs.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9Pokladna")>
    Public Function SpPS9Pokladna(<ParameterAttribute(Name:="Klient", DbType:="Int")> ByVal klient As Nullable(Of Integer), <ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="Razeni", DbType:="TinyInt")> ByVal razeni As Nullable(Of Byte), <ParameterAttribute(Name:="Filtr", DbType:="TinyInt")> ByVal filtr As Nullable(Of Byte), <ParameterAttribute(Name:="Druhpokladny", DbType:="VarChar(50)")> ByVal druhpokladny As String) As ISingleResult(Of SpPS9PokladnaResult)
        ' Six values are forwarded in signature order: klient, datumOd, datumDo, razeni, filtr,
        ' druhpokladny.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, datumOd, datumDo, razeni, filtr, druhpokladny).ReturnValue, ISingleResult(Of SpPS9PokladnaResult))
    End Function

    ''' <summary>
    ''' A narrower form of SpPS9Pokladna with no date range and no Razeni; Filtr keeps the same
    ''' TinyInt range.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9PokladnaJedenKlient")>
    Public Function SpPS9PokladnaJedenKlient(<ParameterAttribute(Name:="Klient", DbType:="Int")> ByVal klient As Nullable(Of Integer), <ParameterAttribute(Name:="Filtr", DbType:="TinyInt")> ByVal filtr As Nullable(Of Byte), <ParameterAttribute(Name:="Druhpokladny", DbType:="VarChar(50)")> ByVal druhpokladny As String) As ISingleResult(Of SpPS9PokladnaJedenKlientResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, filtr, druhpokladny).ReturnValue, ISingleResult(Of SpPS9PokladnaJedenKlientResult))
    End Function

    ''' <summary>
    ''' Aktualni is a Bit mapped to Nullable(Of Boolean), so three states can be sent: True, False
    ''' or NULL via Nothing.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spps9PrehledUkonu")>
    Public Function Spps9PrehledUkonu(<ParameterAttribute(Name:="Aktualni", DbType:="Bit")> ByVal aktualni As Nullable(Of Boolean)) As ISingleResult(Of Spps9PrehledUkonuResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), aktualni).ReturnValue, ISingleResult(Of Spps9PrehledUkonuResult))
    End Function

    ''' <summary>
    ''' The date range comes first, then Okrsek as VarChar(100) and Donator as VarChar(150).
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9RozborPece")>
    Public Function SpPS9RozborPece(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String, <ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String) As ISingleResult(Of SpPS9RozborPeceResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek, donator).ReturnValue, ISingleResult(Of SpPS9RozborPeceResult))
    End Function

    ''' <summary>
    ''' Takes only the date range; unlike SpPS9RozborPece it has no Okrsek or Donator filter.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9RozborPeceExcel")>
    Public Function SpPS9RozborPeceExcel(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime)) As ISingleResult(Of SpPS9RozborPeceExcelResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue, ISingleResult(Of SpPS9RozborPeceExcelResult))
    End Function

    ''' <summary>
    ''' Narrows the date range to one UkonID; Nothing sends NULL rather than skipping the filter on
    ''' the client side.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9RozborPeceJedenUkon")>
    Public Function SpPS9RozborPeceJedenUkon(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="UkonID", DbType:="Int")> ByVal ukonID As Nullable(Of Integer)) As ISingleResult(Of SpPS9RozborPeceJedenUkonResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, ukonID).ReturnValue, ISingleResult(Of SpPS9RozborPeceJedenUkonResult))
    End Function

    ''' <summary>
    ''' Same shape as SpPS9RozborPeceJedenUkon but with a PecovatelkaID Int as the third value.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9RozborPeceJednaPecovatelka")>
    Public Function SpPS9RozborPeceJednaPecovatelka(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="PecovatelkaID", DbType:="Int")> ByVal pecovatelkaID As Nullable(Of Integer)) As ISingleResult(Of SpPS9RozborPeceJednaPecovatelkaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, pecovatelkaID).ReturnValue, ISingleResult(Of SpPS9RozborPeceJednaPecovatelkaResult))
    End Function

    ''' <summary>
    ''' Both parameters lack a Name, so datumOd and datumDo become the SQL parameter names. This
    ''' differs from SpPS9RozborPeceExcel, whose names are fixed as DatumOd and DatumDo.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9RozborPeceKssExcel")>
    Public Function SpPS9RozborPeceKssExcel(<ParameterAttribute(DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime)) As ISingleResult(Of SpPS9RozborPeceKssExcelResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue, ISingleResult(Of SpPS9RozborPeceKssExcelResult))
    End Function

    ''' <summary>
    ''' Two nullable dates only; the result rows come back as SpPS9RozborPeceObceResult.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9RozborPeceObce")>
    Public Function SpPS9RozborPeceObce(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime)) As ISingleResult(Of SpPS9RozborPeceObceResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue, ISingleResult(Of SpPS9RozborPeceObceResult))
    End Function

    ''' <summary>
    ''' Has no parameters, so the result depends only on the current database contents.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9Setreni")>
    Public Function SpPS9Setreni() As ISingleResult(Of SpPS9SetreniResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue, ISingleResult(Of SpPS9SetreniResult))
    End Function

    ''' <summary>
    ''' Nine parameters are declared. The pecovatelka parameter has no Name, so its SQL name comes
    ''' from the VB parameter name. Zaokrouhleni is TinyInt, limited to 0 to 255, and SeznamID is
    ''' the widest input at VarChar(8000).
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spps9SeznamDluznikuViceMesicu")>
    Public Function Spps9SeznamDluznikuViceMesicu(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As Nullable(Of Byte), <ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <ParameterAttribute(DbType:="VarChar(200)")> ByVal pecovatelka As String, <ParameterAttribute(Name:="SkupinaUkonu", DbType:="VarChar(200)")> ByVal skupinaUkonu As String, <ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String) As ISingleResult(Of Spps9SeznamDluznikuViceMesicuResult)
        ' The nine values are forwarded in declared order; the same order is repeated in the three
        ' related methods below.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zaokrouhleni, okrsek, pecovatelka, skupinaUkonu, trasa, seznamID, donator).ReturnValue, ISingleResult(Of Spps9SeznamDluznikuViceMesicuResult))
    End Function

    ''' <summary>
    ''' Same nine-parameter signature as Spps9SeznamDluznikuViceMesicu, including the unnamed
    ''' pecovatelka. Only the procedure name and result class change.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spps9SeznamDluznikuViceMesicuSpojenych")>
    Public Function Spps9SeznamDluznikuViceMesicuSpojenych(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As Nullable(Of Byte), <ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <ParameterAttribute(DbType:="VarChar(200)")> ByVal pecovatelka As String, <ParameterAttribute(Name:="SkupinaUkonu", DbType:="VarChar(200)")> ByVal skupinaUkonu As String, <ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String) As ISingleResult(Of Spps9SeznamDluznikuViceMesicuSpojenychResult)
        ' Keeps the identical argument order, so a caller can switch between these variants by
        ' changing only the method name and row type.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zaokrouhleni, okrsek, pecovatelka, skupinaUkonu, trasa, seznamID, donator).ReturnValue, ISingleResult(Of Spps9SeznamDluznikuViceMesicuSpojenychResult))
    End Function

    ''' <summary>
    ''' A further variant with the same nine parameters; any edit to the shared parameter list has
    ''' to be applied to all four methods.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spps9SeznamDluznikuViceMesicuSpojenychDopredu")>
    Public Function Spps9SeznamDluznikuViceMesicuSpojenychDopredu(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As Nullable(Of Byte), <ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <ParameterAttribute(DbType:="VarChar(200)")> ByVal pecovatelka As String, <ParameterAttribute(Name:="SkupinaUkonu", DbType:="VarChar(200)")> ByVal skupinaUkonu As String, <ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String) As ISingleResult(Of Spps9SeznamDluznikuViceMesicuSpojenychDopreduResult)
        ' Arguments again run datumOd through donator in the order of the signature.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zaokrouhleni, okrsek, pecovatelka, skupinaUkonu, trasa, seznamID, donator).ReturnValue, ISingleResult(Of Spps9SeznamDluznikuViceMesicuSpojenychDopreduResult))
    End Function

    ''' <summary>
    ''' The last of the four variants, with the same parameters and an unnamed pecovatelka.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spps9SeznamDluznikuViceMesicuSpojenychDopreduVratka")>
    Public Function Spps9SeznamDluznikuViceMesicuSpojenychDopreduVratka(<ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Nullable(Of DateTime), <ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Nullable(Of DateTime), <ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As Nullable(Of Byte), <ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <ParameterAttribute(DbType:="VarChar(200)")> ByVal pecovatelka As String, <ParameterAttribute(Name:="SkupinaUkonu", DbType:="VarChar(200)")> ByVal skupinaUkonu As String, <ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String) As ISingleResult(Of Spps9SeznamDluznikuViceMesicuSpojenychDopreduVratkaResult)
        ' Returns Spps9SeznamDluznikuViceMesicuSpojenychDopreduVratkaResult rows, which, like all
        ' results here, can be read only once.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zaokrouhleni, okrsek, pecovatelka, skupinaUkonu, trasa, seznamID, donator).ReturnValue, ISingleResult(Of Spps9SeznamDluznikuViceMesicuSpojenychDopreduVratkaResult))
    End Function

    ''' <summary>
    ''' KlientID is the only input, sent as Int or as NULL when Nothing.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPS9SeznamKontaktu")>
    Public Function SpPS9SeznamKontaktu(<ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As Nullable(Of Integer)) As ISingleResult(Of SpPS9SeznamKontaktuResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID).ReturnValue, ISingleResult(Of SpPS9SeznamKontaktuResult))
    End Function

    ''' <summary>
    ''' Same single KlientID input as SpPS9SeznamKontaktu, with a different procedure and row class.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPs9SeznamKontrol")>
    Public Function SpPs9SeznamKontrol(<ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As Nullable(Of Integer)) As ISingleResult(Of SpPs9SeznamKontrolResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID).ReturnValue, ISingleResult(Of SpPs9SeznamKontrolResult))
    End Function
	
    ''' <summary>
    ''' KlientID has a fixed name, but precteno and uzivatel have no Name and rely on their VB
    ''' names. uzivatel is declared NVarChar(128), the only Unicode string parameter in this class.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPs9SeznamKontrol2015")>
    Public Function SpPs9SeznamKontrol2015(<ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As Nullable(Of Integer), <ParameterAttribute(DbType:="Int")> ByVal precteno as nullable(of integer), <ParameterAttribute(DbType:="NVarChar(128)")> byval uzivatel as String) As ISingleResult(Of SpPs9SeznamKontrol2015Result)
        ' Three values are bound in order: klientID, precteno, uzivatel.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, precteno, uzivatel).ReturnValue, ISingleResult(Of SpPs9SeznamKontrol2015Result))
    End Function
	
    ''' <summary>
    ''' Has no parameters and returns SpPs9SeznamKontrolTextyResult rows.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spPs9SeznamKontrolTexty")>
    Public Function SpPs9SeznamKontrolTexty() As ISingleResult(Of SpPs9SeznamKontrolTextyResult)
        ' As with the other parameterless call, only the context and the current MethodInfo are
        ' passed.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue, ISingleResult(Of SpPs9SeznamKontrolTextyResult))
    End Function

End Class
