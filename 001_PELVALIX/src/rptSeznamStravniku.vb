' Section report whose group page breaks are fixed in the constructor from the given type; Clone
' rebuilds a fresh instance from that type.
Partial Public Class rptSeznamStravniku
  Implements ICloneable

  Private typ As ReportSeznamStravnikuTyp

  Public Sub New(typ As ReportSeznamStravnikuTyp)
    InitializeComponent()
    Me.typ = typ
    ' Any other type leaves both footers' NewPage as InitializeComponent set it.
    Select Case typ
      Case ReportSeznamStravnikuTyp.TRASY
        grpTrasaFoot.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
      Case ReportSeznamStravnikuTyp.SKUPINA_TRAS
        grpSkupinaFoot.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
    End Select
  End Sub

  Private Sub rptSeznamStravniku_ReportStart(sender As Object, e As EventArgs) _
    Handles Me.ReportStart
    ' Shows the full weekday name, then the short date, both in the current culture.
    lblFiltr.Text = String.Format("{0:dddd} {0:d}", DatumOd)
  End Sub

  Function Clone() As Object Implements System.ICloneable.Clone
    ' Only typ carries over; nothing else set on this instance is copied.
    Return New rptSeznamStravniku(typ)
  End Function

End Class
