' Section report that prints the title given to its constructor, shades detail rows alternately
' white and grey, and shows Ž or M for sex from the MUZ field.
Imports System.Data.OleDb
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Export.Pdf.Section

Public Class rptMPSV2013_OA
    Inherits clsWelberioReport

    Dim sudaLicha As Boolean

    Sub New(ByVal nadpis As String)
        InitializeComponent()

        lblNadpis.Text = nadpis
    End Sub

    Private Sub rptMPSV2013_OA_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Reset at each run, so the first detail row is always white.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If

        ' Flipped after colouring, so rows go white, grey, white, grey.
        sudaLicha = Not sudaLicha

        Try
            ' A MUZ of 0 gives Ž and any other number gives M. A value CInt cannot convert is
            ' silently caught, leaving txtPohlavi with its previous text.
            If CInt(Me.Fields("MUZ").Value) = 0 Then
                CType(Me.Sections("Detail").Controls("txtPohlavi"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "Ž"
            Else
                CType(Me.Sections("Detail").Controls("txtPohlavi"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "M"
            End If
        Catch ex As Exception
        End Try


    End Sub

End Class
