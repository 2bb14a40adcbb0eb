' Prints one row per record of a section report: a caption passed to the constructor fills the
' heading label, and each detail row alternates between white and Gainsboro. While each row is
' formatted, the numeric MUZ and MASTRAVU fields and the 0/1 flag boxes are turned into letters.
' The shading flag is reset at report start, so every run begins on a white row.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Export.Pdf.Section

Public Class rptMPSV2013_CDS

  ''' <summary>
  ''' True means the next detail row is shaded Gainsboro.
  ''' </summary>
  Private sudaLicha As Boolean
  Sub New(nadpis As String)

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    Me.lblNadpis.Text = nadpis
  End Sub


  Private Sub rptMPSV2013_CDS_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
    sudaLicha = False
  End Sub


  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    If sudaLicha = True Then
      Sections("Detail").BackColor = Color.Gainsboro
    Else
      Sections("Detail").BackColor = Color.White
    End If
    ' The flag is toggled after colouring, so rows 1, 3 and 5 come out white and rows 2 and 4
    ' grey.
    sudaLicha = Not sudaLicha

    ' Any exception stops the conversions for this row silently, so later boxes keep the text they
    ' already had.
    Try
      ' An empty MUZ or MASTRAVU is read as 0, so every flag of this row is still converted.
      If NaCislo(Fields("MUZ").Value) = 0 Then
        DirectCast(Sections("Detail").Controls("txtPohlavi"), SectionReportModel.TextBox).Text = "Ž"
      Else
        DirectCast(Sections("Detail").Controls("txtPohlavi"), SectionReportModel.TextBox).Text = "M"
      End If

      ' Only text exactly "1" becomes "A"; "0", blank or any other text gives "N".
      DirectCast(Sections("Detail").Controls("txtHygiena"), SectionReportModel.TextBox).Text = CStr(IIf(txtHygiena.Text = "1", "A", "N"))
      DirectCast(Sections("Detail").Controls("txtKontaktSP"), SectionReportModel.TextBox).Text = CStr(IIf(txtKontaktSP.Text = "1", "A", "N"))
      DirectCast(Sections("Detail").Controls("txtVychovne"), SectionReportModel.TextBox).Text = CStr(IIf(txtVychovne.Text = "1", "A", "N"))
      DirectCast(Sections("Detail").Controls("txtPravaZajmy"), SectionReportModel.TextBox).Text = CStr(IIf(txtPravaZajmy.Text = "1", "A", "N"))
      DirectCast(Sections("Detail").Controls("txtTerapeuticke"), SectionReportModel.TextBox).Text = CStr(IIf(txtTerapeuticke.Text = "1", "A", "N"))
      ' Only the value 1 gives "A", so 0 and 2 both give "N".
      If NaCislo(Fields("MASTRAVU").Value) = 1 Then
        DirectCast(Sections("Detail").Controls("txtStrava"), SectionReportModel.TextBox).Text = "A"
      Else
        DirectCast(Sections("Detail").Controls("txtStrava"), SectionReportModel.TextBox).Text = "N"
      End If
    Catch ex As Exception

    End Try

  End Sub

  Private Function NaCislo(hodnota As Object) As Integer
    If hodnota Is Nothing OrElse IsDBNull(hodnota) OrElse CStr(hodnota).Trim() = "" Then Return 0
    ' A non-blank value goes through CInt, so the text "1" gives 1.
    Return CInt(hodnota)
  End Function

End Class
