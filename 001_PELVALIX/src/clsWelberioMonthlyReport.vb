' Fills the date slots of an SQL template according to a parameter style, or builds object lists
' from stored-procedure calls chosen by the report's runtime type. Each SetDataSourceSQL variant
' records typParametru and passes the template, date indexes and params to SetDataSourceSQLbase.
' That call reloads at once and so runs ReloadDataSourceSQL, which rewrites the date slots from
' DatumOd and DatumDo and then formats the template. Object mode goes through
' SetDataSourceObecneP1/P2 and ReloadDataSourceObject, which queries aas with DatumOd, DatumDo and
' further params from position 2 on.
Imports GrapeCity.ActiveReports.Data

Public Class clsWelberioMonthlyReport
    Inherits clsWelberioDynamicReport

    ''' <summary>
    ''' Decides how ReloadDataSourceSQL writes dates back into params; it is public so KlonujReport
    ''' can copy it to a clone.
    ''' </summary>
    Public typParametru As MonthlyReportParamType

    Public Sub SetDataSourceSQL1(ByVal sql As String, ByVal ParamArray params() As Object)
        ' Set before SetDataSourceSQLbase because that call reloads immediately and
        ' ReloadDataSourceSQL reads this value.
        typParametru = MonthlyReportParamType.JEDNO_DATUM
        SetDataSourceSQLbase(sql, 0, -1, params)
    End Sub

    ''' <summary>
    ''' The x variants take explicit date positions, while the others use position 0, or positions 0
    ''' and 1.
    ''' </summary>
    Public Sub SetDataSourceSQL1x(ByVal sql As String, ByVal indexParamDatum1 As Integer,
                                  ByVal ParamArray params() As Object)
        typParametru = MonthlyReportParamType.JEDNO_DATUM
        SetDataSourceSQLbase(sql, indexParamDatum1, -1, params)
    End Sub

    Public Sub SetDataSourceSQL2(ByVal sql As String, ByVal ParamArray params() As Object)
        typParametru = MonthlyReportParamType.DVA_DATUMY
        SetDataSourceSQLbase(sql, 0, 1, params)
    End Sub

    Public Sub SetDataSourceSQL2x(ByVal sql As String, ByVal indexParamDatum1 As Integer,
                                  ByVal indexParamDatum2 As Integer, ByVal ParamArray params() As Object)
        typParametru = MonthlyReportParamType.DVA_DATUMY
        SetDataSourceSQLbase(sql, indexParamDatum1, indexParamDatum2, params)
    End Sub

    Public Sub SetDataSourceSQLMR(ByVal sql As String, ByVal ParamArray params() As Object)
        ' Position 0 holds the month and position 1 the year, and both must be Integer or Short.
        typParametru = MonthlyReportParamType.MESIC_A_ROK
        SetDataSourceSQLbase(sql, 0, 1, params)
    End Sub

    Public Sub SetDataSourceSQLMRx(ByVal sql As String, ByVal indexParamDatum1 As Integer,
                                   ByVal indexParamDatum2 As Integer, ByVal ParamArray params() As Object)
        typParametru = MonthlyReportParamType.MESIC_A_ROK
        SetDataSourceSQLbase(sql, indexParamDatum1, indexParamDatum2, params)
    End Sub

    Protected Overrides Function ReloadDataSourceSQL() As SqlDBDataSource
        Dim s As New SqlDBDataSource()
        s.ConnectionString = myConnection.ConnectionString
        Select Case typParametru
            Case MonthlyReportParamType.JEDNO_DATUM
                ' The date slots are overwritten on every reload, so changing DatumOd or DatumDo
                ' and calling ReloadDataSource yields SQL for the new range.
                Me.params(Me.indexParamDatum1) = Me.getSQLDatum(Me.DatumOd)

            Case MonthlyReportParamType.DVA_DATUMY
                Me.params(Me.indexParamDatum1) = Me.getSQLDatum(Me.DatumOd)
                Me.params(Me.indexParamDatum2) = Me.getSQLDatum(Me.DatumDo)

            Case MonthlyReportParamType.MESIC_A_ROK
                ' Month and year are written back as plain numbers, so month 3 goes in as 3 rather
                ' than as a date literal.
                Me.params(Me.indexParamDatum1) = Me.DatumOd.Month
                Me.params(Me.indexParamDatum2) = Me.DatumDo.Year
        End Select

        ' The params fill the {0}, {1} placeholders of the template; with DVA_DATUMY and indexes 0
        ' and 1, {0} becomes the start-date escape and {1} the end-date escape.
        s.SQL = String.Format(Me.sqlFormatString, Me.params)
        Return s
    End Function

    Protected Overrides Function ReloadDataSourceObject() As Object
        'Objekt musí implementovat rozhraní IList (console aplikace)

        Dim bSource As System.Collections.IList = Nothing

        ' The first three branches match only the exact runtime type, while the TypeOf branches
        ' below also match subclasses.
        If Me.GetType.Equals(GetType(rptSeznamObedu)) Then
            ' Position 2 is narrowed to Byte, so values above 255 throw, and position 5 becomes
            ' True only when it equals 1; ToList runs the query now, giving the report the IList
            ' it needs.
            bSource = aas.SpPS9BeginObedNEW(Me.DatumOd, Me.DatumDo, CByte(CType(params(2), Integer)),
                            CType(params(3), String), CType(params(4), String),
                            CType(params(5), Integer) = 1, CType(params(6), Integer?), CType(params(7), String)).ToList

        ElseIf Me.GetType.Equals(GetType(rptSeznamObedu2)) Then
            'přeskupení podle doby uhrady a příjmení
            bSource = (From F In aas.SpPS9BeginObedNEW(Me.DatumOd, Me.DatumDo, CByte(CType(params(2), Integer)),
                            CType(params(3), String), CType(params(4), String),
                            CType(params(5), Integer) = 1, CType(params(6), Integer?), CType(params(7), String))
                       Order By F.ZPUSOBUHRADY & F.PRAJM).ToList

        ElseIf Me.GetType.Equals(GetType(rptSeznamObeduCislo)) Then
            bSource = aas.SpPS9SeznamProVybiraniObedu(Me.DatumOd, Me.DatumDo,
                          CType(params(2), String), CType(params(3), String)).ToList

        ElseIf TypeOf Me Is rptSeznamPece Then
            ' Rows whose POCETUKONU is zero are dropped; this variant orders by FAKULTATIVNI, and
            ' the grouped one below orders by PRAJM and then ID.
            bSource = (From F In aas.SpPS9BeginPece2014(Me.DatumOd, Me.DatumDo,
                                                    CType(params(2), String), CType(params(3), String),
                                                    CType(params(4), String), CType(params(5), String),
                                                    CType(params(6), String), CType(params(7), String))
                       Where F.POCETUKONU <> 0
                       Order By F.FAKULTATIVNI).ToList

        ElseIf TypeOf Me Is rptSeznamPeceSeskupeny Then
            bSource = (From F In aas.SpPS9BeginPece2014(Me.DatumOd, Me.DatumDo,
                                                    CType(params(2), String), CType(params(3), String),
                                                    CType(params(4), String), CType(params(5), String),
                                                    CType(params(6), String), CType(params(7), String))
                       Where F.POCETUKONU <> 0
                       Order By F.PRAJM, F.ID).ToList
        End If

        ' Any report type not matched above ends here with an exception, so the Nothing check in
        ' ReloadDataSource never sees a result from this override.
        If bSource Is Nothing Then
            Throw New Exception("Report nemá datasource.")
        End If

        Return bSource

    End Function

End Class
