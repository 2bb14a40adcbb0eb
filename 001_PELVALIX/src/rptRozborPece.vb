' Produces an ActiveReports report whose title shows the DatumOd–DatumDo range and whose filter
' line lists the okrsek and donator strings given to the constructor.
Imports GrapeCity.ActiveReports
Imports System.Drawing.Printing

Public Class rptRozborPece
    Implements ICloneable

    Dim okrsek As String
    Dim donator As String

    Sub New(ByVal okrsek As String, ByVal donator As String)
        InitializeComponent()
        Me.okrsek = okrsek
        Me.donator = donator
    End Sub

    Private Sub rptRozborPece_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        lblNadpis.Text = String.Format("Přehled poskytnuté péče od {0:d.M.yyyy} do {1:d.M.yyyy}", Me.DatumOd, Me.DatumDo)
        Dim ret = ""
        If Not String.IsNullOrEmpty(okrsek) Then
            ret = "Okrsek - " + okrsek
        End If
        If Not String.IsNullOrEmpty(donator) Then
            ' With only donator set, the filter line starts with the "; " separator.
            ret += "; OÚ - " + donator
        End If
        lblFiltr.Text = ret
    End Sub

    Function Clone() As Object Implements ICloneable.Clone
        ' Only the two filter strings are passed to the new instance.
        Return New rptRozborPece(okrsek, donator)
    End Function
End Class
