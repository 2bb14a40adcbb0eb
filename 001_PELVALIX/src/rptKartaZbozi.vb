' Section report that shows the title and filter text given to its constructor and shades
' successive detail rows alternately white and gainsboro.
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class rptKartaZbozi

    Dim sudaLicha As Boolean

    Sub New(ByVal nadpis As String, ByVal filtr As String)

        ' Tento kód přidá uživatel.
        InitializeComponent()

        ' Vloží kód inicializace pod volání InitializeComponent().

        Me.lblNadpis.Text = nadpis
        Me.lblFiltr.Text = filtr
    End Sub

    Private Sub rptKartaZbozi_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Reset on each run so the first detail row comes out white.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Flipped after every formatted row, so the next row gets the other colour.
        sudaLicha = Not sudaLicha
    End Sub

End Class
