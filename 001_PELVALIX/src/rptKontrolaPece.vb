' Builds a month-over-month check report: at report start it captions the period, reads four
' result sets from one stored-procedure call and gives each to its own subreport. The first two
' sets feed rptKontrolaPeceSub1 instances, and the last two feed rptKontrolaPeceSub2 instances
' built with True and False.
Imports GrapeCity.ActiveReports
Imports System.Data.Linq
Imports System.Windows.Forms

Public Class rptKontrolaPece
    Implements ICloneable

    Dim data1 As List(Of SpPrintPeceKontrolaResult1)
    Dim data2 As List(Of SpPrintPeceKontrolaResult1)
    Dim data3 As List(Of SpPrintPeceKontrolaResult2)
    Dim data4 As List(Of SpPrintPeceKontrolaResult2)

    Dim DB As DDataContext

    Dim TentoMesicSlovy As String
    Dim MinulyMesicSlovy As String

    Private Sub rptKontrolaPece_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        lblFiltr.Text = String.Format("Období od {0:d} do {1:d}", DatumOd, DatumDo)
        TentoMesicSlovy = String.Format("{0: MMMM yyyy}", DatumOd)
        ' The previous month comes from DatumOd, so a period starting 15 March gives February of
        ' the same year, and the leading space in the format ends up in the caption.
        MinulyMesicSlovy = String.Format("{0: MMMM yyyy}", DateAdd(DateInterval.Month, -1, DatumOd))
        lblNebyliJsou.Text = String.Format("Klienti, kteří {0} nebyli a {1} jsou", MinulyMesicSlovy, TentoMesicSlovy)
        lblByliNejsou.Text = String.Format("Klienti, kteří {0} byli a {1} nejsou", MinulyMesicSlovy, TentoMesicSlovy)

        If DB Is Nothing Then DB = GetContext(True)
        ' Result sets are read strictly in the order they are returned, and ToList fills each list
        ' before the Using block disposes the results.
        Using MRes As IMultipleResults = DB.SpPrintPeceKontrola(DatumOd, DatumDo)
        data1 = MRes.GetResult(Of SpPrintPeceKontrolaResult1).ToList
        data2 = MRes.GetResult(Of SpPrintPeceKontrolaResult1).ToList
        data3 = MRes.GetResult(Of SpPrintPeceKontrolaResult2).ToList
        data4 = MRes.GetResult(Of SpPrintPeceKontrolaResult2).ToList
        End Using

        SubReport1.Report = New rptKontrolaPeceSub1
        SubReport1.Report.DataSource = data1

        SubReport2.Report = New rptKontrolaPeceSub1
        SubReport2.Report.DataSource = data2

        SubReport3.Report = New rptKontrolaPeceSub2(True) 'Nárůst
        SubReport3.Report.DataSource = data3

        SubReport4.Report = New rptKontrolaPeceSub2(False) 'Pokles
        CType(SubReport4.Report, rptKontrolaPeceSub2).lblNarust.Text = "Pokles na"
        SubReport4.Report.DataSource = data4
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' The new report starts with no loaded lists and no context of its own.
        Return New rptKontrolaPece
    End Function
End Class
