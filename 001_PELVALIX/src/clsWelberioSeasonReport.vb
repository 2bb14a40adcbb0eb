' Supplies a report's data from either a formatted SQL string or stored-procedure results, with
' the date range DatumOd to DatumDo filled in each time the data is reloaded. SetDataSourceSQL
' expects the two date parameters at positions 0 and 1, while SetDataSourceSQLx lets the caller
' pick their positions. ReloadDataSourceObject chooses the query from the runtime report subclass
' and throws when that subclass has no query.
Imports System.ComponentModel.DataAnnotations
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Chart.Style
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.SectionReportModel
Imports INIFileReaderWriter
Imports Newtonsoft.Json.Linq


Public Class clsWelberioSeasonReport
    Inherits clsWelberioDynamicReport


    Sub New()
    End Sub


    Public Sub SetDataSourceSQL(sql As String, ParamArray params() As Object)
        SetDataSourceSQLbase(sql, 0, 1, params)
    End Sub
    Public Sub SetDataSourceSQLx(sql As String, indexParamDatum1 As Integer, indexParamDatum2 As Integer, ParamArray params() As Object)
        SetDataSourceSQLbase(sql, indexParamDatum1, indexParamDatum2, params)
    End Sub


    Protected Overrides Function ReloadDataSourceSQL() As SqlDBDataSource
        Dim odi As New SqlDBDataSource
        odi.ConnectionString = myConnection.ConnectionString
        ' The date slots in params are overwritten on every reload, so the current DatumOd and
        ' DatumDo are used; with "... BETWEEN {0} AND {1}" set through SetDataSourceSQL, {0} gets
        ' DatumOd and {1} gets DatumDo.
        params(indexParamDatum1) = getSQLDatum(DatumOd)
        params(indexParamDatum2) = getSQLDatum(DatumDo)
        odi.SQL = String.Format(sqlFormatString, Me.params)
        Return odi
    End Function


    Protected Overrides Function ReloadDataSourceObject() As Object
        Dim ilist As IList = Nothing


        ' rptStravenyCas and rptStravenyCasNalezato share the same SpCas result.
        If TypeOf Me Is rptStravenyCas Or TypeOf Me Is rptStravenyCasNalezato Then
            ilist = aas.SpCas(DatumOd, DatumDo).ToList
        ElseIf TypeOf Me Is rptZavislostiStupne Then
            ' Rows are ordered by STUPEN, then NAZEV, then PRAJM.
            ilist = aas.SpPrintKlientZavislostiObdobi(DatumOd, DatumDo).ToList.OrderBy(Function(z) z.STUPEN).ThenBy(Function(z) z.NAZEV).ThenBy(Function(z) z.PRAJM).ToList
        ElseIf TypeOf Me Is rptZavislostiGraf Then
            Dim sez As List(Of SpPrintKlientZavislostiObdobiResult) = aas.SpPrintKlientZavislostiObdobi(DatumOd, DatumDo).ToList
            ' Each distinct STUPEN and SLOVY pair becomes one item counting its rows; three rows
            ' with the same pair give POCET = 3.
            ilist = (From z In sez Group z By z.STUPEN, z.SLOVY Into Group Select New ZavislostGrafData With {.STUPEN = STUPEN, .SLOVY = SLOVY, .POCET = Group.Count}).ToList
        End If

        ' Any report subclass not matched above arrives here with ilist still Nothing.
        If ilist Is Nothing Then Throw New Exception("Report nemá datasource.")

        Return ilist
    End Function

End Class
