' Monthly work report that captions its filter label with the month and year of DatumOd when it
' starts; cloning yields a fresh instance.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Public Class rptVykazPraceMesic
    Inherits clsWelberioMonthlyReport

    Implements ICloneable

    Private sudaLicha As Boolean

    Public Sub New()
        MyBase.New()

        '
        ' Required for Windows Form Designer support
        '
        InitializeComponent()
    End Sub

    Private Sub rptVykazPrace_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' MMMM gives the full month name in the current culture, and yyyy a four-digit year.
        lblFiltr.Text = String.Format("Datum {0:MMMM yyyy}", DatumOd)
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format


    End Sub


    Function Clone() As Object Implements System.ICloneable.Clone
        ' Builds a new report through the constructor rather than copying this instance's state.
        Return New rptVykazPraceMesic
    End Function
End Class
