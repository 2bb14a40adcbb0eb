' Fills a report header with a filter line built from the combobox value, date range and okrsek,
' and shades detail rows alternately white and Gainsboro; Clone builds a new report from the same
' constructor arguments.
Imports System.Runtime.CompilerServices
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.PageReportModel

Public Class rptSeznamStvrzenek2
    Inherits clsSeznamStvrzenekBase
    Implements ICloneable

    ' Střídání barvy pozadí u Detail
    Private sudaLicha As Boolean

    Sub New(ComboboxData As KeyValuePair(Of Integer, String), okrsek As String)

        ' This call is required by the designer.
        MyBase.New(ComboboxData, okrsek)
        Me.InitializeComponent()


    End Sub

    Private Sub rptSeznamStvrzenek2_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' Reset on each run so the first detail row is always white.
        sudaLicha = False

        ' With an empty value, the format string skips index 0, so the text starts at the period.
        If String.IsNullOrEmpty(ComboboxData.Value) Then
            Me.lblFiltr.Text = String.Format("období od {1:d} do {2:d}, {3}", ComboboxData.Value, DatumOd, DatumDo, okrsek)
        Else
            Me.lblFiltr.Text = String.Format("{0}, období od {1:d} do {2:d}, {3}", ComboboxData.Value, DatumOd, DatumDo, okrsek)
        End If
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Flipped after painting, giving white, Gainsboro, white, and so on.
        sudaLicha = Not sudaLicha

        VSaSSFormat()

    End Sub


    Function Clone() As Object Implements ICloneable.Clone
        ' Only the two constructor arguments are passed on.
        Return New rptSeznamStvrzenek2(Me.ComboboxData, Me.okrsek)
    End Function
End Class
