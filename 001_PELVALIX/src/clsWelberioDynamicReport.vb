''' <summary>
''' Gives reports a date-bounded data source that is either SQL text built from a format template or
''' an object list produced by a subclass. Callers pick a mode with SetDataSourceSQLbase or
''' SetDataSourceObecneP1/P2. These check the parameter indexes, read the start and end dates from
''' the params array into DatumOd and DatumDo, record the mode in DatasourceTyp and call
''' ReloadDataSource. ReloadDataSource then dispatches to the subclass's ReloadDataSourceSQL or
''' ReloadDataSourceObject. The template, params array and date indexes are kept so that a later
''' reload or KlonujReport can rebuild the source. A failed check shows a message only when IsIDE()
''' is true, and otherwise just leaves the method without changing the mode.
''' </summary>
Public MustInherit Class clsWelberioDynamicReport
    Inherits clsWelberioReport

#Region "Properties"

    ''' <summary>
    ''' Data context used by the subclass object queries; it is assigned only in
    ''' SetDataSourceObecneP2, so it stays Nothing in SQL mode.
    ''' </summary>
    Protected aas As DDataContext = Nothing
    ''' <summary>
    ''' Stays ZADNY until a SetDataSource method gets through all its checks; in that state
    ''' ReloadDataSource clears DataSource.
    ''' </summary>
    Protected DatasourceTyp As ReportDatasourceTyp = ReportDatasourceTyp.ZADNY

    Private _datumOd As Date
        Public Property DatumOd As Date
        Get
            Return _datumOd
        End Get
        Set(value As Date)
            ' Only the date part is kept, so the time is dropped and assigning the same day again
            ' changes nothing.
            If _datumOd <> value.Date Then
                _datumOd = value.Date
            End If
        End Set
    End Property

    Private _datumDo As Date
        Public Property DatumDo As Date
        Get
            Return _datumDo
        End Get
        Set(value As Date)
            If _datumDo <> value.Date Then
                _datumDo = value.Date
            End If
        End Set
    End Property

    ''' <summary>
    ''' Positions in params that hold the start and end date; -1 means unset, and an end index of -1
    ''' means the report covers a single date.
    ''' </summary>
    Protected indexParamDatum1 As Integer = -1
    Protected indexParamDatum2 As Integer = -1

#End Region

    Protected MustOverride Function ReloadDataSourceSQL() As GrapeCity.ActiveReports.Data.SqlDBDataSource
    Protected MustOverride Function ReloadDataSourceObject() As Object

#Region "SQL datasource"

    Protected sqlFormatString As String = ""
    Protected params() As Object = Nothing

    ''' <summary>
    ''' Sets the SQL base template command and the parameters needed by the SQL command.
    ''' </summary>
    ''' <param name="sql">The SQL command template to be used in the report. It is the SQL command 
    ''' that may or may not be fully drawn by parameters.</param>
    Protected Sub SetDataSourceSQLbase(ByVal sql As String, ByVal indexParamDatum1 As Integer,
                                       ByVal indexParamDatum2 As Integer,
                                       ByVal ParamArray params() As Object)

        Dim par As Object
        Dim mesic, rok As Integer

        ' Any failed check here returns before anything is stored, so the previous settings stay
        ' intact; an end index of -1 never fails the length check.
        If sql = "" OrElse sql Is Nothing Then
            If IsIDE() Then ChyboveHlaseni("Neznám SQL příkaz!")
            Exit Sub
        ElseIf indexParamDatum1 = -1 Then
            If IsIDE() Then ChyboveHlaseni("Index parametru datumu od nemůže nabývat hodnoty -1.")
            Exit Sub
        ElseIf params.Length <= indexParamDatum1 Then
            If IsIDE() Then ChyboveHlaseni("Chybný index parametru datumu od.")
            Exit Sub
        ElseIf params.Length <= indexParamDatum2 Then
            If IsIDE() Then ChyboveHlaseni("Chybný index parametru datumu do.")
            Exit Sub
        End If

        ' The fields are stored before the dates are read, so a later exit leaves the new template
        ' and params in place while DatasourceTyp keeps its old value.
        Me.sqlFormatString = sql
        Me.indexParamDatum1 = indexParamDatum1
        Me.indexParamDatum2 = indexParamDatum2
        Me.params = params

        par = params(indexParamDatum1)

        'k nim přiradím skutečné datumy, které drží report v sobě

        If par.GetType.Equals(GetType(String)) Then
            Dim s As String = par.ToString
            ' Strips the wrapper that getSQLDatum adds, so a params array already rewritten by
            ' ReloadDataSourceSQL can be fed back in, as KlonujReport does.
            s = s.Replace("{d '", "").Replace("'}", "")
            Me.DatumOd = Date.Parse(s)
        ElseIf par.GetType.Equals(GetType(Integer)) Or par.GetType.Equals(GetType(Short)) Then
            ' An Integer or Short start parameter is taken as a month number and only becomes a
            ' date once the year parameter is read below.
            mesic = CType(par, Integer)
        Else
            If IsIDE() Then ChyboveHlaseni("Parametr datumu od musí být typu String.")
            Exit Sub
        End If

        If indexParamDatum2 <> -1 Then ' pokud není uvedeno druhé datum pak není ani první a reportuje se jen za jeden den
            par = params(indexParamDatum2)

            If par.GetType.Equals(GetType(String)) Then
                Dim s As String = par.ToString
                s = s.Replace("{d '", "").Replace("'}", "")
                Me.DatumDo = Date.Parse(s)
            ElseIf mesic Then
                If par.GetType.Equals(GetType(Integer)) Or par.GetType.Equals(GetType(Short)) Then
                    rok = CType(par, Integer)
                    Try
                        ' The month and year become the first day of that month in DatumOd, and
                        ' DatumDo is not touched; a month such as 13 makes the Date constructor
                        ' throw, so the method exits.
                        Me.DatumOd = New Date(rok, mesic, 1)
                    Catch ex As Exception
                        If IsIDE() Then ChyboveHlaseni(String.Format("Z hodnot {0} a {1} nemohu vytvořit datový typ Date", mesic, rok))
                        Exit Sub
                    End Try
                Else
                    If IsIDE() Then ChyboveHlaseni("Parametr roku od musí být typu Integer nebo Short.")
                    Exit Sub
                End If
            Else
                If IsIDE() Then ChyboveHlaseni("Parametr datumu do musí být typu String.")
                Exit Sub
            End If
        End If ' nullovost druhého parametru

        ' Reached only when every check passed; the reload builds the SQL at once through the
        ' subclass.
        Me.DatasourceTyp = ReportDatasourceTyp.SQL
        ReloadDataSource()
    End Sub

#End Region

#Region "Generic types datasource"

    Public Sub SetDataSourceObecneP1(ByVal indexParamDatum1 As Integer, ParamArray params() As Object)
        ' The array goes through to the ParamArray of P2 as it is, with -1 marking a single-date
        ' report.
        Me.SetDataSourceObecneP2(indexParamDatum1, -1, params)
    End Sub

    Public Sub SetDataSourceObecneP2(ByVal indexParamDatum1 As Integer,
                                    ByVal indexParamDatum2 As Integer, ParamArray params() As Object)
        Dim par As Object

        If indexParamDatum1 = -1 Then
            If IsIDE() Then ChyboveHlaseni("Index parametru datumu od nemůže nabývat hodnoty -1.")
            Exit Sub
        ElseIf params.Length <= indexParamDatum1 Then
            If IsIDE() Then ChyboveHlaseni("Chybný index parametru datumu od.")
            Exit Sub
        ElseIf params.Length <= indexParamDatum2 Then
            If IsIDE() Then ChyboveHlaseni("Chybný index parametru datumu do.")
            Exit Sub
        End If


        Me.indexParamDatum1 = indexParamDatum1
        Me.indexParamDatum2 = indexParamDatum2
        Me.params = params

        par = params(indexParamDatum1)

        ' Object mode requires actual Date values at the date indexes, and strings or numbers are
        ' rejected.
        If par.GetType.Equals(GetType(Date)) Then
            Me.DatumOd = CType(par, Date).Date
        Else
            If IsIDE() Then ChyboveHlaseni("Parametr datumu od musí být typu Date.")
            Exit Sub
        End If

        If indexParamDatum2 <> -1 Then ' pokud není uvedeno druhé datum pak není ani první a reportuje se jen za jeden den
            par = params(indexParamDatum2)
            If par.GetType.Equals(GetType(Date)) Then
                Me.DatumDo = CType(par, Date).Date
            Else
                If IsIDE() Then ChyboveHlaseni("Parametr datumu do musí být typu Date.")
                Exit Sub
            End If
        End If

        Me.DatasourceTyp = ReportDatasourceTyp.OBECNY
        ' The context is fetched before the reload because ReloadDataSourceObject runs its queries
        ' through aas.
        aas = GetContext(False)
        ReloadDataSource()
    End Sub

#End Region

    ''' <summary>
    ''' Reloads the report's data source according to its type.
    ''' </summary>
    Public Sub ReloadDataSource()

        Dim s As GrapeCity.ActiveReports.Data.SqlDBDataSource
        Dim bSource As Object

        Select Case Me.DatasourceTyp

            Case ReportDatasourceTyp.SQL
                s = Me.ReloadDataSourceSQL()
                Me.DataSource = s ' bez toho se datasource nenastaví

            Case ReportDatasourceTyp.OBECNY
                bSource = Me.ReloadDataSourceObject()
                ' A Nothing result leaves the previous DataSource in place.
                If bSource Is Nothing Then
                    If IsIDE() Then ChyboveHlaseni("Metoda clsWelberioDynamicReport.ReloadDataSourceObject nevrací žádný datasource.")
                Else
                    Me.DataSource = bSource
                End If

            Case ReportDatasourceTyp.ZADNY
                Me.DataSource = Nothing
                If IsIDE() Then ChyboveHlaseni("Není nastaven žádný datasource.")
        End Select

    End Sub

#Region "Klonování"

    Public Function KlonujReport() As clsWelberioDynamicReport

        Dim rep As clsWelberioDynamicReport = Nothing
        ' Cloning depends on the concrete report implementing ICloneable; otherwise an exception
        ' is thrown.
        If TypeOf Me Is ICloneable Then
            rep = CType(CType(Me, System.ICloneable).Clone, PELVALIX.clsWelberioDynamicReport)
            If TypeOf Me Is clsWelberioMonthlyReport Then
                ' typParametru is copied before the data source is reapplied because the clone's
                ' ReloadDataSourceSQL reads it to decide which params to rewrite.
                CType(rep, clsWelberioMonthlyReport).typParametru = CType(Me, clsWelberioMonthlyReport).typParametru
            End If
        Else
            Throw New Exception(Me.GetType.Name & " ICloneable not jet ymplemented!")
        End If

        Select Case DatasourceTyp
            Case ReportDatasourceTyp.SQL
                ' The clone receives the same params array instance rather than a copy, so reloads
                ' of either report write into the shared array; the dates it reads are the ones
                ' last written by ReloadDataSourceSQL.
                rep.SetDataSourceSQLbase(Me.sqlFormatString, Me.indexParamDatum1, Me.indexParamDatum2, Me.params)

            Case ReportDatasourceTyp.OBECNY
                rep.SetDataSourceObecneP2(Me.indexParamDatum1, Me.indexParamDatum2, Me.params)

            Case ReportDatasourceTyp.ZADNY
                ' With no data source set, the clone is returned without one.
                If IsIDE() Then ChyboveHlaseni("Není nastaven žádný datasource.")

        End Select
        Return rep
    End Function

#End Region

#Region "Datumy v reportech"

    Protected Function getSQLDatum(ByVal datum As Date) As String
        ' Produces the ODBC date escape, a yyyy-MM-dd day wrapped in {d '...'};
        ' SetDataSourceSQLbase strips exactly this wrapper when it parses.
        Return "{d '" & Format(datum, "yyyy-MM-dd") & "'}"
    End Function

#End Region

End Class
