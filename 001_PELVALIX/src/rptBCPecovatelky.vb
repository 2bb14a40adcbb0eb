Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' Label sheet with a Code 128 barcode of ID above PRAJM, three per row.
''' </summary>
Public Class rptBCPecovatelky
  Inherits clsWelberioReport

  Public Sub New()

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.

    muzuBarvitRadkyZprincipu = False
  End Sub

End Class
