' Report that keeps a date range from its constructor and prints it in the filter label when the
' report starts, with row colouring turned off.
Option Explicit On

Imports GrapeCity.ActiveReports.SectionReportModel
Public Class rptDnuPeceSmlouva
    Inherits clsWelberioReport


    Dim datumOd As Date
    Dim datumDo As Date

    Public Sub New(datumOd As Date, datumDo As Date)
        InitializeComponent()
        Me.datumOd = datumOd
        Me.datumDo = datumDo
        muzuBarvitRadkyZprincipu = False

    End Sub

    Private Sub rptDnuPece_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        lblFiltr.Text = $"Datum mezi {datumOd:d} a {datumDo:d}"
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' The copy is rebuilt from the stored dates, so it shows the same range.
        Return New rptDnuPeceSmlouva(datumOd, datumDo)
    End Function
End Class
