' Report that, on start, titles itself with the DatumOd–DatumDo period and sets a filter label
' from three constructor values, which Clone reuses so a copy shows the same label.
Imports System.Xml.Serialization
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptRozborPeceObdobi
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    ''' <summary>
    ''' obce picks which label wording is used, and vsechny replaces text with an "all" label.
    ''' </summary>
    Private obce As Boolean
    Private vsechny As Boolean
    Private text As String

    Public Sub New(obce As Boolean, vsechny As Boolean, text As String)
        MyBase.New()

        Me.InitializeComponent()
        Me.obce = obce
        Me.vsechny = vsechny
        Me.text = text
    End Sub

    Private Sub rptRozborPece_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        lblNadpis.Text = $"Přehled poskytnuté péče od {DatumOd:d.M.yyyy} do {DatumDo:d.M.yyyy}"

        Dim filter As String = ""
        If obce Then
            ' For example, obce True, vsechny False and text "X" give "Obecní úřad - X"; text is
            ' ignored whenever vsechny is True.
            filter = If(vsechny, "Všechny obce", $"Obecní úřad - {text}")
        Else
            filter = If(vsechny, "Všechny okrsky", $"Okrsek - {text}")
        End If
        lblFiltr.Text = filter

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Return New rptRozborPeceObdobi(obce, vsechny, text)
    End Function
End Class
