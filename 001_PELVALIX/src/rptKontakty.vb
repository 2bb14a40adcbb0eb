''' <summary>
''' Shades the report's detail rows alternately light grey and white, starting with grey on each
''' run, and sets every detail text box to bold or regular according to the row's JEVYCHOZI value.
''' </summary>
Public Class rptKontakty

    Private sudaLicha As Boolean = True

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptKontakty_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Resetting here makes a re-run of the report start on grey again.
        sudaLicha = True
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.FromArgb(245, 245, 245)
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha

        ' A missing, null or DBNull JEVYCHOZI leaves the text box fonts unchanged.
        If Me.Fields("JEVYCHOZI") IsNot Nothing AndAlso Me.Fields("JEVYCHOZI").Value IsNot Nothing AndAlso Not IsDBNull(Me.Fields("JEVYCHOZI").Value) Then
            For Each c As Object In Me.Detail.Controls
                If TypeOf c Is GrapeCity.ActiveReports.SectionReportModel.TextBox Then
                    Dim tb As GrapeCity.ActiveReports.SectionReportModel.TextBox = CType(c, GrapeCity.ActiveReports.SectionReportModel.TextBox)
                    ' The new font keeps the current family and size, and changes only the style.
                    tb.Font = New Font(tb.Font, If(CBool(Me.Fields("JEVYCHOZI").Value), FontStyle.Bold, FontStyle.Regular))
                End If
            Next
        End If
    End Sub

End Class
