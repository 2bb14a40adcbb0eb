''' <summary>
''' Builds a report of care provided, optionally filtered by district, whose detail rows alternate
''' white and gray. The constructor stores the district, ReportStart sets the title, filter label
''' and shading flag, Detail flips the flag per row, and GroupHeader resets it.
''' </summary>
Public Class rptSeznamPece
    Implements System.ICloneable

    'Přehled poskytnuté péče

    Dim okrsek As String
    ''' <summary>
    ''' False paints the next detail row white, True paints it Gainsboro.
    ''' </summary>
    Dim sudaLicha As Boolean

    Public Sub New(ByVal okrsek As String)

        InitializeComponent()
        Me.okrsek = okrsek

    End Sub

    Private Sub rptSeznamPece_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        If CType(DataSource, IList).Count = 0 Then
            GroupHeader.DataField = "" 'Je to hack - jinak nelze DataFieldy pri prazdnem DS nastavovat
            TextBox1.DataField = "" 'a jak se zda, samotny on nezere, takze tak
        End If

        sudaLicha = False

        lblNadpis.Text = String.Format("Přehled poskytnuté péče od {0:d.M.yyyy} do {1:d.M.yyyy}", DatumOd, DatumDo)

        Dim sFiltr As String = ""

        ' With no district given, the filter label stays blank.
        If Not String.IsNullOrEmpty(okrsek) Then
            sFiltr = "Okrsek - " & okrsek
        End If

        lblFiltr.Text = sFiltr

    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        If sudaLicha Then
            Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Sections("Detail").BackColor = System.Drawing.Color.White
        End If

        ' Flipping after painting yields white, gray, white from each reset.
        sudaLicha = Not sudaLicha

    End Sub

    Private Sub GroupHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader.Format

        ' Each group therefore starts with a white row.
        sudaLicha = False

    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone

        ' Only the district carries over to the copy.
        Return New rptSeznamPece(okrsek)

    End Function

End Class
