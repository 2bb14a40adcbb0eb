' Exposes a set of SQL Server stored procedures in the dbo schema as typed methods on the LINQ to
' SQL data context. All but one take no arguments, and each wrapper follows the same path. It
' passes its own reflected MethodInfo to the inherited ExecuteMethodCall, which reads the
' FunctionAttribute to pick the procedure, binds any arguments through their Parameter attributes
' and runs the command on the context's connection. The wrapper then casts the IExecuteResult's
' ReturnValue to an ISingleResult of a result class specific to that procedure. The only shared
' state is the DataContext itself: its connection, transaction, CommandTimeout and Log apply to
' every call here.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection

Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' The attribute is written as FunctionAttribute rather than Function because Function is a
    ''' Visual Basic keyword. Its Name string, not the VB method name, decides which procedure runs:
    ''' renaming SpMPSV2011 keeps the call working, while editing the string retargets it.
    ''' IsComposable is left unset, so LINQ to SQL treats this as a stored procedure call that runs
    ''' at once, not as a composable table-valued function.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2011")> _
    Public Function SpMPSV2011() As ISingleResult(Of SpMPSV2011Result)
        ' GetCurrentMethod describes this very function, so ExecuteMethodCall finds the attribute
        ' declared just above it. The CType is required because GetCurrentMethod is typed
        ' MethodBase while ExecuteMethodCall expects a MethodInfo. No values follow the
        ' MethodInfo, so the procedure is called with no parameters.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        ' ReturnValue is typed Object, so the cast names the row type LINQ to SQL materialises by
        ' matching result columns to the mapped members of SpMPSV2011Result. The returned sequence
        ' can be enumerated only once; a second For Each throws, so a caller that needs the rows
        ' twice should copy them first, for example with ToList.
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2011Result))
    End Function

    ''' <summary>
    ''' Each procedure has its own result class even within one year, so a change to the columns of
    ''' spMPSV2011CDS only needs SpMPSV2011CDSResult brought in line, not the base 2011 row type.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2011CDS")> _
    Public Function SpMPSV2011CDS() As ISingleResult(Of SpMPSV2011CDSResult)
        ' The dbo prefix in the attribute pins the schema, so the call resolves the same way
        ' whatever default schema the connection's login has.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2011CDSResult))
    End Function

    ''' <summary>
    ''' The year is fixed in both the method name and the procedure name. Nothing in this class
    ''' picks a year at run time, so a caller that lets the user choose a year has to branch to the
    ''' matching wrapper itself.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2011DS")> _
    Public Function SpMPSV2011DS() As ISingleResult(Of SpMPSV2011DSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        ' The ISingleResult is also IDisposable and reads from an open data reader while it is
        ' enumerated. Enumerating it fully, or disposing it, releases the reader so the context's
        ' connection can run the next command.
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2011DSResult))
    End Function

    ''' <summary>
    ''' The FakVazane and FakVolne procedures come in pairs for every year from 2011 to 2018, each
    ''' pair with two separate result classes.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2011FakVazane")> _
    Public Function SpMPSV2011FakVazane() As ISingleResult(Of SpMPSV2011FakVazaneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        ' Rows are read lazily from the reader, so an error raised by the procedure after its
        ' first result rows can surface during the caller's enumeration rather than inside this
        ' method.
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2011FakVazaneResult))
    End Function

    ''' <summary>
    ''' Because this procedure is mapped as parameterless, adding a parameter on the server side
    ''' makes the call fail until a matching argument and Parameter attribute are added here.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2011FakVolne")> _
    Public Function SpMPSV2011FakVolne() As ISingleResult(Of SpMPSV2011FakVolneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2011FakVolneResult))
    End Function

    ''' <summary>
    ''' The OA and ODL procedures exist for 2011 through 2017; the 2018 group below has neither.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2011OA")> _
    Public Function SpMPSV2011OA() As ISingleResult(Of SpMPSV2011OAResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        ' After the rows have been read, the same ISingleResult also exposes the procedure's
        ' integer RETURN status through its own ReturnValue member. That status is distinct from
        ' the rows, and it is only filled in once enumeration has finished.
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2011OAResult))
    End Function

    ''' <summary>
    ''' The 2011 group ends here, with seven procedures: the base one plus CDS, DS, FakVazane,
    ''' FakVolne, OA and ODL.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2011ODL")> _
    Public Function SpMPSV2011ODL() As ISingleResult(Of SpMPSV2011ODLResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        ' Statements sent through ExecuteMethodCall are written to the context's Log writer when
        ' one is set, which is the simplest way to see the exact procedure call and its timing.
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2011ODLResult))
    End Function

    ''' <summary>
    ''' The 2012 group repeats the 2011 set procedure for procedure, each bound to its own 2012
    ''' result class.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2012")> _
    Public Function SpMPSV2012() As ISingleResult(Of SpMPSV2012Result)
        ' Any CommandTimeout set on this DataContext also governs this call, so a slow yearly
        ' procedure needs the timeout raised on the context rather than here.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2012Result))
    End Function

    ''' <summary>
    ''' The result classes are not shared across years, so SpMPSV2012CDSResult and
    ''' SpMPSV2011CDSResult may differ in columns even though the wrappers look identical.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2012CDS")> _
    Public Function SpMPSV2012CDS() As ISingleResult(Of SpMPSV2012CDSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2012CDSResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2012DS")> _
    Public Function SpMPSV2012DS() As ISingleResult(Of SpMPSV2012DSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2012DSResult))
    End Function

    ''' <summary>
    ''' Calling this method executes the procedure immediately. Unlike a LINQ query over a table,
    ''' nothing is deferred until the first enumeration apart from reading the rows.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2012FakVazane")> _
    Public Function SpMPSV2012FakVazane() As ISingleResult(Of SpMPSV2012FakVazaneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2012FakVazaneResult))
    End Function

    ''' <summary>
    ''' If a transaction is set on the context, this procedure runs inside it, because
    ''' ExecuteMethodCall uses the context's own connection.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2012FakVolne")> _
    Public Function SpMPSV2012FakVolne() As ISingleResult(Of SpMPSV2012FakVolneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2012FakVolneResult))
    End Function

    ''' <summary>
    ''' Each wrapper holds no state of its own, so calls can be made in any order. Only the single
    ''' open reader per connection limits running two at once on the same context.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2012OA")> _
    Public Function SpMPSV2012OA() As ISingleResult(Of SpMPSV2012OAResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2012OAResult))
    End Function

    ''' <summary>
    ''' The 2012 group ends with ODL and, like 2011, has seven members.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2012ODL")> _
    Public Function SpMPSV2012ODL() As ISingleResult(Of SpMPSV2012ODLResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2012ODLResult))
    End Function

    ''' <summary>
    ''' The 2013 group widens the set: besides the seven familiar procedures it adds
    ''' _KontrolaZamestnanci and _Zamestnanci.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2013")> _
    Public Function SpMPSV2013() As ISingleResult(Of SpMPSV2013Result)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2013Result))
    End Function

    ''' <summary>
    ''' spMPSV2013_KontrolaZamestnanci is the only procedure with this suffix in any year, so
    ''' nothing in the other groups corresponds to it.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2013_KontrolaZamestnanci")> _
    Public Function SpMPSV2013_KontrolaZamestnanci() As ISingleResult(Of SpMPSV2013_KontrolaZamestnanciResult)
        ' The underscore in the VB name follows the procedure name in the attribute, but only the
        ' attribute string reaches the server.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2013_KontrolaZamestnanciResult))
    End Function

    ''' <summary>
    ''' A _Zamestnanci procedure appears in every year from 2013 through 2018, each with its own
    ''' result class.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2013_Zamestnanci")> _
    Public Function SpMPSV2013_Zamestnanci() As ISingleResult(Of SpMPSV2013_ZamestnanciResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2013_ZamestnanciResult))
    End Function

    ''' <summary>
    ''' The CDS procedure for 2013 follows the same parameterless pattern as in earlier years.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2013CDS")> _
    Public Function SpMPSV2013CDS() As ISingleResult(Of SpMPSV2013CDSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2013CDSResult))
    End Function

    ''' <summary>
    ''' If the procedure returns no rows, the cast still succeeds and the caller gets an empty
    ''' sequence, not Nothing.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2013DS")> _
    Public Function SpMPSV2013DS() As ISingleResult(Of SpMPSV2013DSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2013DSResult))
    End Function

    ''' <summary>
    ''' The columns of each row are mapped onto members of SpMPSV2013FakVazaneResult by name. A
    ''' renamed column on the server therefore leaves the matching member at its default value
    ''' unless the result class is updated as well.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2013FakVazane")> _
    Public Function SpMPSV2013FakVazane() As ISingleResult(Of SpMPSV2013FakVazaneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2013FakVazaneResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2013FakVolne")> _
    Public Function SpMPSV2013FakVolne() As ISingleResult(Of SpMPSV2013FakVolneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2013FakVolneResult))
    End Function

    ''' <summary>
    ''' OA for 2013 keeps the same shape as in the two earlier years.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2013OA")> _
    Public Function SpMPSV2013OA() As ISingleResult(Of SpMPSV2013OAResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2013OAResult))
    End Function

    ''' <summary>
    ''' The 2013 group closes here with nine procedures.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2013ODL")> _
    Public Function SpMPSV2013ODL() As ISingleResult(Of SpMPSV2013ODLResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2013ODLResult))
    End Function

    ''' <summary>
    ''' From 2014 the yearly group adds a CHB procedure, which is present for 2014 through 2017
    ''' only.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2014")> _
    Public Function SpMPSV2014() As ISingleResult(Of SpMPSV2014Result)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2014Result))
    End Function

    ''' <summary>
    ''' The 2014 _Zamestnanci procedure is parameterless like the 2013 one. The parameterised
    ''' variant is the separate _Vzdelavani method that follows.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2014_Zamestnanci")> _
    Public Function SpMPSV2014_Zamestnanci() As ISingleResult(Of SpMPSV2014_ZamestnanciResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2014_ZamestnanciResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2014_Zamestnanci_Vzdelavani")> _
    Public Function SpMPSV2014_Zamestnanci_Vzdelavani(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As ISingleResult(Of SpMPSV2014_Zamestnanci_VzdelavaniResult)
        ' The values must follow the MethodInfo in the same order as the declared parameters,
        ' because ExecuteMethodCall pairs them by position with the method's parameter list.
        ' Swapping datumOd and datumDo here would silently exchange the two dates in the call.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo), datumOd, datumDo, pracovnik)
        ' The result type is specific to this parameterised call. Its rows come only from whatever
        ' the procedure returns for the given date range and pracovnik value.
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2014_Zamestnanci_VzdelavaniResult))
    End Function

    ''' <summary>
    ''' After the parameterised exception, the 2014 CDS wrapper returns to the plain no-argument
    ''' form.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2014CDS")> _
    Public Function SpMPSV2014CDS() As ISingleResult(Of SpMPSV2014CDSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2014CDSResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2014DS")> _
    Public Function SpMPSV2014DS() As ISingleResult(Of SpMPSV2014DSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2014DSResult))
    End Function

    ''' <summary>
    ''' FakVazane for 2014 is bound to its own result class, like every other year's.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2014FakVazane")> _
    Public Function SpMPSV2014FakVazane() As ISingleResult(Of SpMPSV2014FakVazaneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2014FakVazaneResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2014FakVolne")> _
    Public Function SpMPSV2014FakVolne() As ISingleResult(Of SpMPSV2014FakVolneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2014FakVolneResult))
    End Function

    ''' <summary>
    ''' The CHB procedure is new in this group. It is mapped exactly like the others, with no
    ''' parameters.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2014CHB")> _
    Public Function SpMPSV2014CHB() As ISingleResult(Of SpMPSV2014CHBResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2014CHBResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2014OA")> _
    Public Function SpMPSV2014OA() As ISingleResult(Of SpMPSV2014OAResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2014OAResult))
    End Function

    ''' <summary>
    ''' The 2014 group ends with ODL, for eleven procedures in total including CHB and the two
    ''' _Zamestnanci variants.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2014ODL")> _
    Public Function SpMPSV2014ODL() As ISingleResult(Of SpMPSV2014ODLResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2014ODLResult))
    End Function

    ''' <summary>
    ''' The 2015 group has the same members as 2014 except the _Vzdelavani variant, which exists
    ''' only for 2014.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2015")> _
    Public Function SpMPSV2015() As ISingleResult(Of SpMPSV2015Result)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2015Result))
    End Function

    ''' <summary>
    ''' The 2015 _Zamestnanci call takes no date range, unlike the 2014 _Vzdelavani procedure.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2015_Zamestnanci")> _
    Public Function SpMPSV2015_Zamestnanci() As ISingleResult(Of SpMPSV2015_ZamestnanciResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2015_ZamestnanciResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2015CDS")> _
    Public Function SpMPSV2015CDS() As ISingleResult(Of SpMPSV2015CDSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2015CDSResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2015DS")> _
    Public Function SpMPSV2015DS() As ISingleResult(Of SpMPSV2015DSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2015DSResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2015FakVazane")> _
    Public Function SpMPSV2015FakVazane() As ISingleResult(Of SpMPSV2015FakVazaneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2015FakVazaneResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2015FakVolne")> _
    Public Function SpMPSV2015FakVolne() As ISingleResult(Of SpMPSV2015FakVolneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2015FakVolneResult))
    End Function

    ''' <summary>
    ''' CHB continues in 2015 and keeps the parameterless form.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2015CHB")> _
    Public Function SpMPSV2015CHB() As ISingleResult(Of SpMPSV2015CHBResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2015CHBResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2015OA")> _
    Public Function SpMPSV2015OA() As ISingleResult(Of SpMPSV2015OAResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2015OAResult))
    End Function

    ''' <summary>
    ''' ODL closes the 2015 group of ten procedures.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2015ODL")> _
    Public Function SpMPSV2015ODL() As ISingleResult(Of SpMPSV2015ODLResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2015ODLResult))
    End Function

    ''' <summary>
    ''' The 2016 group mirrors 2015 member for member, each bound to a 2016 result class.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2016")> _
    Public Function SpMPSV2016() As ISingleResult(Of SpMPSV2016Result)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2016Result))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2016_Zamestnanci")> _
    Public Function SpMPSV2016_Zamestnanci() As ISingleResult(Of SpMPSV2016_ZamestnanciResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2016_ZamestnanciResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2016CDS")> _
    Public Function SpMPSV2016CDS() As ISingleResult(Of SpMPSV2016CDSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2016CDSResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2016DS")> _
    Public Function SpMPSV2016DS() As ISingleResult(Of SpMPSV2016DSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2016DSResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2016FakVazane")> _
    Public Function SpMPSV2016FakVazane() As ISingleResult(Of SpMPSV2016FakVazaneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2016FakVazaneResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2016FakVolne")> _
    Public Function SpMPSV2016FakVolne() As ISingleResult(Of SpMPSV2016FakVolneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2016FakVolneResult))
    End Function

    ''' <summary>
    ''' The 2016 CHB wrapper differs from the 2015 one only in its procedure name and result type.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2016CHB")> _
    Public Function SpMPSV2016CHB() As ISingleResult(Of SpMPSV2016CHBResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2016CHBResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2016OA")> _
    Public Function SpMPSV2016OA() As ISingleResult(Of SpMPSV2016OAResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2016OAResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2016ODL")> _
    Public Function SpMPSV2016ODL() As ISingleResult(Of SpMPSV2016ODLResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2016ODLResult))
    End Function

    ''' <summary>
    ''' The 2017 group again mirrors 2015 and 2016, and it is the last year to include CHB, OA and
    ''' ODL.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2017")> _
    Public Function SpMPSV2017() As ISingleResult(Of SpMPSV2017Result)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2017Result))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2017_Zamestnanci")> _
    Public Function SpMPSV2017_Zamestnanci() As ISingleResult(Of SpMPSV2017_ZamestnanciResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2017_ZamestnanciResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2017CDS")> _
    Public Function SpMPSV2017CDS() As ISingleResult(Of SpMPSV2017CDSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2017CDSResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2017DS")> _
    Public Function SpMPSV2017DS() As ISingleResult(Of SpMPSV2017DSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2017DSResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2017FakVazane")> _
    Public Function SpMPSV2017FakVazane() As ISingleResult(Of SpMPSV2017FakVazaneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2017FakVazaneResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2017FakVolne")> _
    Public Function SpMPSV2017FakVolne() As ISingleResult(Of SpMPSV2017FakVolneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2017FakVolneResult))
    End Function

    ''' <summary>
    ''' CHB makes its final appearance in the 2017 group.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2017CHB")> _
    Public Function SpMPSV2017CHB() As ISingleResult(Of SpMPSV2017CHBResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2017CHBResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2017OA")> _
    Public Function SpMPSV2017OA() As ISingleResult(Of SpMPSV2017OAResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2017OAResult))
    End Function

    ''' <summary>
    ''' ODL for 2017 is the last OA or ODL procedure mapped in this class.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2017ODL")> _
    Public Function SpMPSV2017ODL() As ISingleResult(Of SpMPSV2017ODLResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2017ODLResult))
    End Function

    ''' <summary>
    ''' The 2018 group is the smallest since 2013: the base procedure, _Zamestnanci, CDS, DS,
    ''' FakVazane and FakVolne.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2018")> _
    Public Function SpMPSV2018() As ISingleResult(Of SpMPSV2018Result)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2018Result))
    End Function

    ''' <summary>
    ''' The 2018 _Zamestnanci wrapper follows the parameterless form shared by the 2013, 2015, 2016
    ''' and 2017 versions.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2018_Zamestnanci")> _
    Public Function SpMPSV2018_Zamestnanci() As ISingleResult(Of SpMPSV2018_ZamestnanciResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2018_ZamestnanciResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2018CDS")> _
    Public Function SpMPSV2018CDS() As ISingleResult(Of SpMPSV2018CDSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2018CDSResult))
    End Function

    <FunctionAttribute(Name:="dbo.spMPSV2018DS")> _
    Public Function SpMPSV2018DS() As ISingleResult(Of SpMPSV2018DSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2018DSResult))
    End Function

    ''' <summary>
    ''' FakVazane for 2018 keeps the paired pattern with FakVolne that runs through every year.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2018FakVazane")> _
    Public Function SpMPSV2018FakVazane() As ISingleResult(Of SpMPSV2018FakVazaneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2018FakVazaneResult))
    End Function

    ''' <summary>
    ''' This is the last mapped procedure. A further year would need its own attributed wrappers and
    ''' result classes added in the same form, since nothing here generates them from the year.
    ''' </summary>
    <FunctionAttribute(Name:="dbo.spMPSV2018FakVolne")> _
    Public Function SpMPSV2018FakVolne() As ISingleResult(Of SpMPSV2018FakVolneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod, MethodInfo))
        Return CType(result.ReturnValue, ISingleResult(Of SpMPSV2018FakVolneResult))
    End Function

End Class
