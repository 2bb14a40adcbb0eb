''' <summary>
''' Each detail row re-queries an embedded rptMsgInvolve subreport: ReportStart attaches it once
''' with an empty data source, then Detail_Format points that source's SQL at spPrintMsgInvolved for
''' the row's ID.
''' </summary>
Public Class rptMsgAktualni

    Private Sub Traparna_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.subInvolve.Report = New rptMsgInvolve
        Me.subInvolve.Report.DataSource = GetEmptyDataSource()
    End Sub

    Sub New()

        ' Volání vyžadované návrhářem.
        InitializeComponent()


        Me.muzuBarvitRadkyZprincipu = False

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim idModÚkolu As Integer = CType(Fields("ID").Value, Integer)
        ' For example, an ID of 42 yields the query text "spPrintMsgInvolved 42".
        CType(Me.subInvolve.Report.DataSource, GrapeCity.ActiveReports.Data.SqlDBDataSource).SQL = String.Format("spPrintMsgInvolved {0}", idModÚkolu)

    End Sub
End Class
