' Lays out a list of operations with its filter text in the header: one line per record, amount in
' the Predpis or Uhrada column, plus a running balance. Each Detail_Format call reads the current
' record and updates the shared row-shading flag and balance, so rows build on the ones formatted
' before them.
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class rptPrehledOperaci
  Inherits clsWelberioReport
  ''' <summary>
  ''' Running balance carried from row to row and printed on every detail line.
  ''' </summary>
  Dim Celkem As Decimal
  Dim sudaLicha As Boolean

  Public Sub New(ByVal filtr As String)
    MyBase.New()
    Me.InitializeComponent()
    Me.lblFiltr.Text = filtr
  End Sub

  Private Sub rptSeznamPracovniku_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    ' Starting at False makes the first row white and the second Gainsboro.
    sudaLicha = False
  End Sub

  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    If sudaLicha Then
      Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
    Else
      Sections("Detail").BackColor = System.Drawing.Color.White
    End If
    sudaLicha = Not sudaLicha
    CType(Sections("Detail").Controls.Item("txtSloupec"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = NazevSloupce(CType(Fields.Item("SLOUPEC").Value, Short))
    ' Rows with a negative SLOUPEC add to the balance, the others subtract. From a balance of 0, a
    ' row of 100 with SLOUPEC -1 shows 100, then a row of 30 with SLOUPEC 2 shows 70.
    If CInt(Fields.Item("SLOUPEC").Value) < 0 Then
      CType(Sections("Detail").Controls.Item("txtPredpis"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Format(Fields.Item("CASTKA").Value, "c")
      CType(Sections("Detail").Controls.Item("txtUhrada"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
      Celkem += CDec(Fields.Item("Castka").Value)
    Else
      CType(Sections("Detail").Controls.Item("txtUhrada"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Format(Fields.Item("CASTKA").Value, "c")
      CType(Sections("Detail").Controls.Item("txtPredpis"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
      Celkem -= CDec(Fields.Item("Castka").Value)
    End If
    CType(Sections("Detail").Controls.Item("txtCelkem"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Format(Celkem, "c")
  End Sub

End Class
