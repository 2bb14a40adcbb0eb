Imports PELVALIX.clsDB

Public Class rptMPSV2013_pecovatelska
    Inherits PELVALIX.clsWelberioReport

    Sub New(ByVal nadpis As String)

        ' Toto volání vyžaduje návrhář.
        InitializeComponent()

        ' Přidejte libovolný další inicializační kód za volání funkce InitializeComponent().
        Me.lblNadpis.Text = nadpis

    End Sub

    Private sudaLicha As Boolean

    Private Sub rptMPSV2013_OA_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Reset on each run so the first row always starts white.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha

        ' Any field that cannot convert stops the rest of this block, so later boxes keep their raw
        ' field values.
        Try
            ' Zero means female; any other number prints M. A MUZ that is not numeric, such as a
            ' null, leaves the sex column blank.
            If Not IsNumeric(Me.Fields("MUZ").Value) Then
                CType(Me.Sections("Detail").Controls("txtPohlavi"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
            ElseIf CInt(Me.Fields("MUZ").Value) = 0 Then
                CType(Me.Sections("Detail").Controls("txtPohlavi"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "Ž"
            Else
                CType(Me.Sections("Detail").Controls("txtPohlavi"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "M"
            End If
            ' Only exactly 1 prints A; anything else prints N.
            If CInt(Me.Fields("MASTRAVU").Value) = 1 Then
                CType(Me.Sections("Detail").Controls("txtStrava"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "A"
            Else
                CType(Me.Sections("Detail").Controls("txtStrava"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "N"
            End If
            If CInt(Me.Fields("MAPECIZDARMA").Value) = 1 Then
                CType(Me.Sections("Detail").Controls("txtZdarma"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "A"
            Else
                CType(Me.Sections("Detail").Controls("txtZdarma"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "N"
            End If
        Catch ex As Exception
        End Try

    End Sub

End Class
