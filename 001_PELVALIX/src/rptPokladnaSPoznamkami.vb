''' <summary>
''' Lists cash-register entries for one register type with a running balance. ReportStart resets the
''' total and stores the opening balance, taken for the day before DatumOd, in lblPocStav.Tag;
''' Detail_Format then adds each row's amount to that balance.
''' </summary>
Public Class rptPokladnaSPoznamkami
    Implements ICloneable

    Private DruhPokladny As String
    ''' <summary>
    ''' Otevře report na daném druhu pokladny
    ''' </summary>
    ''' <param name="DruhPokladny"></param>
    Public Sub New(ByVal DruhPokladny As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.DruhPokladny = DruhPokladny
        Me.muzuBarvitRadkyZprincipu = False
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub rptPokladnaSPoznamkami_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Reset so that running the report again does not carry over the previous total.
        celkem = 0
        lblFiltr.Text = String.Format("Platí pro záznamy od {0:d} do {1:d}, Pokladna: {2}", DatumOd, DatumDo, DruhPokladny)
        ' Kept as a raw value in Tag so Detail_Format can add it without parsing the
        ' currency-formatted Text.
        lblPocStav.Tag = modul.StavPokladny(DateAdd(DateInterval.Day, -1, DatumOd), DruhPokladny)
        lblPocStav.Text = String.Format("{0:C}", CDec(lblPocStav.Tag))
    End Sub

    Dim celkem As Decimal
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        celkem += CDec(Me.Fields("Castka").Value)
        CType(Me.Sections("Detail").Controls("txtPopis"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = NazevSloupce(CShort(Me.Fields("SLOUPEC").Value))

        Dim pocatek As Decimal = CDec(CType(CType(Me.Sections("grpPocatek").Controls("lblPocStav"), GrapeCity.ActiveReports.SectionReportModel.Label).Tag, Decimal))
        ' With an opening balance of 1000 and rows of 200 and -50, this shows 1200, then 1150.
        CType(Me.Sections("Detail").Controls("txtCelkem"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = (celkem + pocatek).ToString("C")
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Builds a fresh report from the register type only, so the running total starts at zero.
        Return New rptPokladnaSPoznamkami(DruhPokladny)
    End Function
End Class
