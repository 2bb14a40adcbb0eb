' Creates ActiveReports section reports. GetAlonz fills rptAlonz with the caller's data, date
' range and action group. GetEmptyReport loads a named .rpx layout into drpEmpty and binds it to a
' trivial SQL query.
Imports GrapeCity.ActiveReports

Public Class SestavyDD

    Public Sub New()

    End Sub


    Public Function GetAlonz(ByVal iReport As String, ByVal DataSource As System.Collections.IEnumerable,
                             Optional ByVal DAtumOD As Date = Nothing, Optional ByVal DatumDo As Date = Nothing, Optional ByVal SkupinaUkonu As Integer = 0, Optional ByVal Tag2 As String = "") As SectionReport

        ' iReport goes into both Tag and Name. Omitted dates stay at Date's default value.
        Return New rptAlonz With {.Tag = iReport, .DAtumOD = DAtumOD, .DatumDo = DatumDo, .DataSource = DataSource, .SkupinaUkonu = SkupinaUkonu, .Name = iReport}
    End Function

    Public Function GetEmptyReport(ByRef iReport As String) As SectionReport
        Dim oSource As SectionReport
        Dim oFile As String = My.Application.Info.DirectoryPath & "\DDReports\" & iReport & ".rpx"
        oSource = New drpEmpty
        ' Dir returns an empty string when the file is missing, so drpEmpty keeps its built-in
        ' layout.
        If Dir(oFile) <> "" Then oSource.LoadLayout(oFile)
        Dim ds As New GrapeCity.ActiveReports.Data.SqlDBDataSource
        ds.ConnectionString = myConnection.ConnectionString
        ' The query returns one row.
        ds.SQL = "select 1"
        oSource.DataSource = ds
        oSource.Name = iReport
        Return oSource
    End Function


End Class
