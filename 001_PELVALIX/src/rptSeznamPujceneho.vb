Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class rptSeznamPujceneho

    Public Sub New(filtr As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Must follow InitializeComponent, which sets lblFiltr.Text to Nothing.
        Me.lblFiltr.Text = filtr
        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
