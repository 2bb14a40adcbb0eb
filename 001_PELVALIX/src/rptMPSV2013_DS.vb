''' <summary>
''' Prints a titled list whose detail rows alternate between white and Gainsboro backgrounds,
''' replacing coded field values with letters as each row is formatted. The constructor puts the
''' given heading into lblNadpis. ReportStart resets the shading flag, which Detail_Format then
''' reads and flips once per row before rewriting the sex, care and meal text boxes.
''' </summary>
Public Class rptMPSV2013_DS
    ''' <summary>
    ''' When True, the next detail row formatted is shaded Gainsboro.
    ''' </summary>
    Private sudaLicha As Boolean

    Public Sub New(ByVal nadpis As String)
        MyBase.New()

        ' The designer code that creates lblNadpis must run before its text is set.
        Me.InitializeComponent()

        lblNadpis.Text = nadpis
    End Sub

    Private Sub rptMPSV2013_DS_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Resetting here makes the first row of every run white, even when the same instance is
        ' run again.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If

        ' Flipping after colouring gives row 1 white, row 2 Gainsboro, row 3 white.
        sudaLicha = Not sudaLicha

        ' An exception from any step ends the mapping for that row, so boxes not yet reached keep
        ' their bound text.
        Try
            ' A MUZ that is not numeric leaves the sex column blank, and a MASTRAVU that is not
            ' numeric shows "N", so every care column is still rewritten.
            If Not IsNumeric(Me.Fields("MUZ").Value) Then
                CType(Me.Sections("Detail").Controls("txtPohlavi"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
            ElseIf CInt(Me.Fields("MUZ").Value) = 0 Then
                CType(Me.Sections("Detail").Controls("txtPohlavi"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "Ž"
            Else
                CType(Me.Sections("Detail").Controls("txtPohlavi"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "M"
            End If

            ' Only bound text exactly equal to "1" becomes "A"; "1.0", " 1" or an empty box become
            ' "N".
            CType(Me.Sections("Detail").Controls("txtBeznapece"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CStr(IIf(CType(Me.Sections("Detail").Controls("txtBeznapece"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N"))
            CType(Me.Sections("Detail").Controls("txtHygiena"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CStr(IIf(CType(Me.Sections("Detail").Controls("txtHygiena"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N"))
            CType(Me.Sections("Detail").Controls("txtKontaktSP"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CStr(IIf(CType(Me.Sections("Detail").Controls("txtKontaktSP"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N"))
            CType(Me.Sections("Detail").Controls("txtVychovne"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CStr(IIf(CType(Me.Sections("Detail").Controls("txtVychovne"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N"))
            CType(Me.Sections("Detail").Controls("txtPravaZajmy"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CStr(IIf(CType(Me.Sections("Detail").Controls("txtPravaZajmy"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N"))
            CType(Me.Sections("Detail").Controls("txtTerapeuticke"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CStr(IIf(CType(Me.Sections("Detail").Controls("txtTerapeuticke"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "1", "A", "N"))

            ' AndAlso keeps CInt from running on a value that is not numeric.
            If IsNumeric(Me.Fields("MASTRAVU").Value) AndAlso CInt(Me.Fields("MASTRAVU").Value) = 1 Then
                CType(Me.Sections("Detail").Controls("txtStrava"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "A"
            Else
                CType(Me.Sections("Detail").Controls("txtStrava"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "N"
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
