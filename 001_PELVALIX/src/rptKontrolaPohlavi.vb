' A report that shows the filter text passed to its constructor and shades detail rows alternately
' white and gainsboro, restarting with white at report start and at each group.
Imports DevExpress.XtraEditors.Controls
Imports GrapeCity.ActiveReports.SectionReportModel
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Export.Pdf
Imports System.Drawing.Imaging
Imports GrapeCity.ActiveReports.Export.Excel
Imports DevExpress.XtraEditors
Imports GrapeCity.ActiveReports

Public Class rptKontrolaPohlavi
    Inherits PELVALIX.clsWelberioReport
    ''' <summary>
    ''' When True, the next detail row is painted gainsboro; otherwise white.
    ''' </summary>
    Private sudaLicha As Boolean

    Sub New(Optional ByVal filtr As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.lblFiltr.Text = filtr

    End Sub

    Private Sub rptKontrolaPohlavi_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Flipping after each row gives the white, gainsboro, white pattern.
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
        ' Resetting here makes each group's first row white.
        sudaLicha = False
    End Sub
End Class
