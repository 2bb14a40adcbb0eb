''' <summary>
''' Builds a monthly report for the register kind given as DruhPokladny, writing the date range and
''' that kind into the filter label at start and resolving each row's SLOUPEC code to a name; Clone
''' rebuilds it for the same kind.
''' </summary>
Public Class rptPokladnaDleTras
    Inherits clsWelberioMonthlyReport
    Implements ICloneable

    Private DruhPokladny As String
    Public Sub New(ByVal DruhPokladny As String)
        MyBase.New()

        InitializeComponent()

        Me.DruhPokladny = DruhPokladny
        Me.muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptPokladnaDleTras_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' The {0:d} and {1:d} specifiers print DatumOd and DatumDo as short dates in the current
        ' culture.
        Me.lblFiltr.Text = String.Format("Platí pro záznamy od {0:d} do {1:d}, Pokladna: {2}", Me.DatumOd, Me.DatumDo, DruhPokladny)
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' CShort throws if SLOUPEC is null or outside the Int16 range.
        txtPopis.Text = modul.NazevSloupce(CShort(Fields("SLOUPEC").Value))

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Only DruhPokladny is passed on, so other values set on this instance are not copied by
        ' this call.
        Return New rptPokladnaDleTras(Me.DruhPokladny)
    End Function
End Class
