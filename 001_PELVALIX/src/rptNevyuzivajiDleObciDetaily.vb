''' <summary>
''' Titles the report when it starts with its heading plus the DatumOd–DatumDo range as
''' month-name-and-year, while Clone returns a newly constructed report rather than a copy of this
''' one's dates.
''' </summary>
Public Class rptNevyuzivajiDleObciDetaily
  Inherits clsWelberioBimonthlyReport
  Implements ICloneable
  Public Sub New()
    InitializeComponent()
  End Sub
  Private Sub rptNevyuzivaji_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    Me.lblNadpis.Text = String.Format("Klienti nevyužívající službu (podrobně) {0:MMMM yyyy} - {1:MMMM yyyy}", Me.DatumOd, Me.DatumDo)
  End Sub
  Public Function Clone() As Object Implements System.ICloneable.Clone
    Return New rptNevyuzivajiDleObciDetaily()
  End Function

End Class
