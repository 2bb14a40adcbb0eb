''' <summary>
''' A report whose start-up writes the selected date range into its filter label.
''' </summary>
Public Class rptDnuPece
   Implements ICloneable
   Public Sub New()
      MyBase.New()
      InitializeComponent()
      muzuBarvitRadkyZprincipu = False
   End Sub
   Private Sub rptDnuPece_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
      ' The d format prints each date in the current culture's short date pattern.
      lblFiltr.Text = String.Format("Datum mezi {0:d} a {1:d}", DatumOd, DatumDo)
   End Sub

   Public Function Clone() As Object Implements ICloneable.Clone
      ' A brand-new report is built, so nothing set on this instance is copied.
      Dim NewReport As New rptDnuPece
      Return NewReport
   End Function
End Class
