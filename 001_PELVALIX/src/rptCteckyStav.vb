' Formats a status report of readers for a date range. At report start the period is written into
' the filter label. Each group header turns its MAX_STAV field into a status text and colour. Each
' detail row colours its label by its own STAV field, using the same three colour fields.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptCteckyStav
    Implements System.ICloneable

    ''' <summary>
    ''' Status codes map to colours: 0 uses this one, 1 the warning colour and 2 the error colour.
    ''' </summary>
    Private barvaOK As System.Drawing.Color = Drawing.Color.LimeGreen
    Private barvaVarovani As System.Drawing.Color = Drawing.Color.Orange
    Private barvaChyba As System.Drawing.Color = Drawing.Color.Red

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptDokumentyObdobi_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        lblFiltr.Text = String.Format("Poslední použití čtečky v období {0:d} - {1:d}", DatumOd, DatumDo)
    End Sub

    Private Sub GroupHeaderCtecka_Format(sender As Object, e As EventArgs) Handles GroupHeaderCtecka.Format
        ' A value other than 0, 1 or 2 matches no case, so this handler leaves txtStatus
        ' unchanged.
        Select Case CInt(Fields("MAX_STAV").Value)
            Case 0
                txtStatus.Text = "V pořádku"
                txtStatus.ForeColor = barvaOK
            Case 1
                txtStatus.Text = "Varování"
                txtStatus.ForeColor = barvaVarovani
            Case 2
                txtStatus.Text = "Kritický stav"
                txtStatus.ForeColor = barvaChyba
        End Select
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Select Case CInt(Fields("STAV").Value)
            Case 0
                txtPopisek.ForeColor = barvaOK
            Case 1
                txtPopisek.ForeColor = barvaVarovani
            Case 2
                txtPopisek.ForeColor = barvaChyba
        End Select
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Returns a fresh instance built by the constructor rather than a copy of this report's
        ' settings.
        Return New rptCteckyStav
    End Function

End Class
