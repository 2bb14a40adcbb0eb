Imports GrapeCity.ActiveReports

Public Class rptJubileaKnihaDPS

    Private sudaLicha As Boolean   ' střídání barev zvýrazněného pozadí řádků

    Public Sub New(ByVal filtr As String)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        '' Přidat jakýkoliv kód inicializace za následující volání.
        lblFiltr.Text = filtr
    End Sub

    Private Sub rptJubileaKnihaDPS_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyClass.ReportStart
        ' Reset on every run so the first detail row is always white, even when the report is
        ' generated again.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        '' VODOROVNÉ PROKLÁDÁNÍ
        If sudaLicha Then
            Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' Flip after colouring, so rows go white, Gainsboro, white.
        sudaLicha = Not sudaLicha
    End Sub

End Class
