' A report driven by a single date: only DatumOd is written into the SQL each reload. The second
' index is -1, which means there is no second date slot. There is no object data source, so
' ReloadDataSourceObject always throws.
Imports GrapeCity.ActiveReports.Extensibility.Data
Imports GrapeCity.ActiveReports.Data

Public Class clsWelberioDailyReport
    Inherits clsWelberioDynamicReport

    Public Sub SetDataSourceSQL(sql As String, ParamArray params() As Object)
        ' Here DatumOd fills placeholder {0}.
        SetDataSourceSQLbase(sql, 0, -1, params)
    End Sub

    Public Sub SetDataSourceSQLx(sql As String, indexParamDatumOd As Integer, ParamArray params() As Object)
        SetDataSourceSQLbase(sql, indexParamDatumOd, -1, params)
    End Sub

    Protected Overrides Function ReloadDataSourceSQL() As SqlDBDataSource
        Dim dataSource = New SqlDBDataSource With {
            .ConnectionString = myConnection.ConnectionString
        }
        ' DatumDo is not used; only the from-date reaches the query.
        params(indexParamDatum1) = getSQLDatum(DatumOd)
        dataSource.SQL = String.Format(sqlFormatString, params)
        Return dataSource
    End Function

    Protected Overrides Function ReloadDataSourceObject() As Object
        Dim dataSource As IList = Nothing
        ' dataSource is never assigned, so this check always raises the exception.
        If dataSource Is Nothing Then
            Throw New Exception("Report nemá datasource.")
        End If
        Return dataSource
    End Function

End Class
