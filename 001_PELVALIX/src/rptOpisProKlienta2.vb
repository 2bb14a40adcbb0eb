''' <summary>
''' Prints a section report whose caption comes from the constructor, shading detail rows
''' alternately white and Gainsboro. The shading restarts at report start and at each group header,
''' so every group's first row is white. Each row's unit field picks its visible boxes: units
''' containing "hod" show the minutes and end boxes, while other units show the count box.
''' </summary>
Public Class rptOpisProKlienta2

    Public Sub New(nadpis As String)
        Me.InitializeComponent()
        Me.lblNadpis.Text = nadpis
    End Sub
    ''' <summary>
    ''' Holds the shade for the next detail row: False gives white, True gives Gainsboro.
    ''' </summary>
    Dim sudaLicha As Boolean
    Private Sub rptOpisProKlienta2_ReportStart(sender As Object, e As System.EventArgs) Handles MyBase.ReportStart
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Drawing.Color.Gainsboro
        Else : Me.Sections("Detail").BackColor = Drawing.Color.White
        End If
        ' Toggled after colouring, so rows inside a group go white, grey, white.
        sudaLicha = Not sudaLicha
        If Me.Fields("jednotka").Value.ToString.Contains("hod") Then
            CType(Me.Sections("Detail").Controls("txtPocet"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Visible = False
            CType(Me.Sections("Detail").Controls("txtPocetMinut"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Visible = True
            CType(Me.Sections("Detail").Controls("txtUkoncen"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Visible = True
        Else
            CType(Me.Sections("Detail").Controls("txtPocet"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Visible = True
            CType(Me.Sections("Detail").Controls("txtPocetMinut"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Visible = False
            CType(Me.Sections("Detail").Controls("txtUkoncen"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Visible = False
        End If
    End Sub

    Private Sub GroupHeader1_Format(sender As Object, e As System.EventArgs) Handles GroupHeader1.Format
        ' Resets the shading so each group starts on a white row.
        sudaLicha = False
    End Sub
End Class
