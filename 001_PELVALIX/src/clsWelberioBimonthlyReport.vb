' A report whose SQL text carries two date placeholders, one filled from DatumOd and one from
' DatumDo each time the data source is rebuilt. Object data is built only for rptHodinyNalezato;
' every other report type throws.
Imports GrapeCity.ActiveReports.Extensibility.Data
Imports GrapeCity.ActiveReports.Data

Public Class clsWelberioBimonthlyReport
    Inherits clsWelberioDynamicReport

    Public Sub SetDataSourceSQL(sql As String, ParamArray params() As Object)
        ' By default the dates fill placeholders {0} and {1} of the SQL format string.
        SetDataSourceSQLbase(sql, 0, 1, params)
    End Sub

    Public Sub SetDataSourceSQLx(sql As String, indexParamDatum1 As Integer, indexParamDatum2 As Integer, ParamArray params() As Object)
        SetDataSourceSQLbase(sql, indexParamDatum1, indexParamDatum2, params)
    End Sub

    Protected Overrides Function ReloadDataSourceSQL() As SqlDBDataSource
        Dim dataSource = New SqlDBDataSource With {
            .ConnectionString = myConnection.ConnectionString
        }
        ' These slots are overwritten on every reload, so whatever the caller passed at those
        ' indexes is replaced by the current dates.
        params(indexParamDatum1) = getSQLDatum(DatumOd)
        params(indexParamDatum2) = getSQLDatum(DatumDo)
        dataSource.SQL = String.Format(sqlFormatString, params)
        Return dataSource
    End Function

    Protected Overrides Function ReloadDataSourceObject() As Object
        Dim dataSource As IList = Nothing
        ' Any other subclass leaves dataSource as Nothing and reaches the throw below.
        If TypeOf Me Is rptHodinyNalezato Then
            dataSource = aas.SpprintGrafHodinyVObdobi(DatumOd, DatumDo).ToList
        End If
        If dataSource Is Nothing Then
            Throw New Exception("Report nemá datasource.")
        End If
        Return dataSource
    End Function

End Class
