''' <summary>
''' Lists the cash entries of one register kind with a running balance. ReportStart runs first: it
''' zeroes celkem and stores the opening balance, as of the day before DatumOd, in lblPocStav.Tag.
''' Each Detail row adds its Castka to celkem and shows celkem plus that Tag value.
''' </summary>
Public Class rptPokladna
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Public Sub New(ByVal DruhPokladny As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.DruhPokladny = DruhPokladny
    End Sub


    '--- vlastnosti ---
    Private DruhPokladny As String
    Dim celkem As Decimal

    '--- metody ---
    Private Sub rptPokladna_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        celkem = 0
        lblFiltr.Text = String.Format("Platí pro záznamy od {0:d} do {1:d}, Pokladna: {2}",
                                      DatumOd, DatumDo, DruhPokladny)
        lblPocStav.Tag = modul.StavPokladny(DateAdd(DateInterval.Day, -1, DatumOd), DruhPokladny)
        lblPocStav.Text = String.Format("{0:C}", CDec(lblPocStav.Tag))
    End Sub
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim f As GrapeCity.ActiveReports.SectionReportModel.TextBox
        Dim d As Decimal

        Try
            ' An amount that fails to convert adds nothing, so the shown balance stays the same as
            ' on the previous row.
            celkem += CType(Fields("Castka").Value, Decimal)
        Catch ex As Exception

        End Try
        f = CType(Sections("Detail").Controls("txtPopis"),
            GrapeCity.ActiveReports.SectionReportModel.TextBox)
        f.Text = NazevSloupce(CType(Fields("SLOUPEC").Value, Short))

        ' For example, an opening balance of 100 followed by amounts of 20 and then -5 shows 120
        ' and then 115.
        d = CDec(CType(Sections("grpPocatek").Controls("lblPocStav"),
            GrapeCity.ActiveReports.SectionReportModel.Label).Tag)
        CType(Sections("Detail").Controls("txtCelkem"),
              GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = (celkem + d).ToString("C")
    End Sub

    Function Clone() As Object Implements System.ICloneable.Clone
        ' The copy keeps the register kind, and its totals are rebuilt at report start.
        Return New rptPokladna(DruhPokladny)
    End Function
End Class
