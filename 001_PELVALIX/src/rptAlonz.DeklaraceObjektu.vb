' Declares the Detail section and the text box controls of the rptAlonz report, which derives from
' clsWelberioReport, as private WithEvents fields. Nothing here creates, sizes or places a
' control. Each field therefore starts as Nothing and must be assigned before the report reads or
' sets it, or a NullReferenceException follows. Because the fields are WithEvents, any Handles
' clause in the class binds to whatever instance a field currently holds, and assigning a new
' instance moves those handlers to it. A handful of single fields comes first, followed by five
' numbered series of text boxes.
Partial Public Class rptAlonz
    Inherits clsWelberioReport

#Region "Deklarace objektů reportu"

    ''' <summary>
    ''' Detail is the ActiveReports section model's body section, which is printed once per data
    ''' record. A text box declared here appears on the page only once it has been added to a
    ''' section's Controls collection.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    ''' <summary>
    ''' These fields are Private, so only code inside rptAlonz can reach them. Renaming one breaks
    ''' every Handles clause or other reference that still uses the old name.
    ''' </summary>
    Private WithEvents txtCastkaKc As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCastkaHal1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCastkaHal2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSlovy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The txtx prefix on this field and the next three must be kept exactly as written, since
    ''' references to them match the name literally.
    ''' </summary>
    Private WithEvents txtxVS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtxPrajm As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtxUlice As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtxMesto As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' This starts a series of ten boxes, txtKc1 to txtKc10, numbered with no gaps. A loop that
    ''' builds these names from a counter must stay within 1 to 10. Adding another box means
    ''' declaring txtKc11 here and creating it.
    ''' </summary>
    Private WithEvents txtKc1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKc2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKc3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKc4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKc5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKc6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKc7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKc8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKc9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKc10 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Ten boxes, txtVs1 to txtVs10, the same length as the txtKc series. Code that fills both
    ''' series with one counter relies on the two counts staying equal.
    ''' </summary>
    Private WithEvents txtVs1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVs2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVs3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVs4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVs5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVs6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVs7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVs8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVs9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVs10 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Seventeen boxes, txtJm1 to txtJm17. This matches the count of the txtPr series below, so the
    ''' two series can be walked with the same index from 1 to 17.
    ''' </summary>
    Private WithEvents txtJm1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJm17 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Seventeen boxes, txtPr1 to txtPr17. Changing the length of this series without changing
    ''' txtJm breaks the equal counts that a shared loop would rely on.
    ''' </summary>
    Private WithEvents txtPr1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPr17 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Eight boxes, txtUl1 to txtUl8, the shortest series and the last group in this region. An
    ''' index of 9 or more has no matching field here.
    ''' </summary>
    Private WithEvents txtUl1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUl2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUl3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUl4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUl5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUl6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUl7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUl8 As GrapeCity.ActiveReports.SectionReportModel.TextBox

#End Region

End Class
