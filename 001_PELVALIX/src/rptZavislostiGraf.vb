' Starts by copying the bound data list into a ZavislostGrafData array for the chart and titling
' the report with the months from DatumOd to DatumDo. Clone returns a fresh report instance.
Partial Public Class rptZavislostiGraf
	Inherits clsWelberioSeasonReport
    Implements ICloneable

	Private Sub rptGrafCiloveSkupinyAktualnichKlientu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
		Dim dataList As System.Collections.IList = DataSource
		' The upper bound is Count - 1, so an empty list gives a zero-length array.
		Dim data(dataList.Count - 1) As ZavislostGrafData
		dataList.CopyTo(data, 0)
		graf.DataSource = data
		lblNadpis.Text = String.Format("Graf se stupni závislosti  {0:MMMM yy} až {1:MMMM yy}", DatumOd, DatumDo)
	End Sub

	Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.BeforePrint

	End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' No properties or data are carried over.
        Return New rptZavislostiGraf
    End Function
End Class
