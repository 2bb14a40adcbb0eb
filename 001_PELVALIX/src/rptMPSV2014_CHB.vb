' Formats each detail row of a section report: shading alternates via a flag that ReportStart
' resets, sex shows as M or Ž from the MUZ field, and Boolean text box values become Ano or Ne.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Public Class rptMPSV2014_CHB

    Dim sudaLicha As Boolean

    Public Sub New(ByVal nadpis As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        lblNadpis.Text = nadpis
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub rptMPSV2013_OA_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' Resetting here makes the first detail row of every run white.
        sudaLicha = False

    End Sub

    ' eventy

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If

        ' Flipping after use gives rows white, gainsboro, white and so on.
        sudaLicha = Not sudaLicha

        ' A DBNull or False MUZ value falls through to Ž.
        If Not IsDBNull(Me.Fields("MUZ").Value) AndAlso CBool(Me.Fields("MUZ").Value) Then
            txtPohlavi.Text = "M"
        Else
            txtPohlavi.Text = "Ž"
        End If

        TextBoxToBoolean(txtPomocDomov)
        TextBoxToBoolean(txtKontakt)
        TextBoxToBoolean(txtAktCinnosti)
        TextBoxToBoolean(txtZajmy)
        TextBoxToBoolean(txtTerapeuticke)
        TextBoxToBoolean(txtStrava)
        TextBoxToBoolean(txtZajisteniStravy)

    End Sub

    Private Sub TextBoxToBoolean(ByVal textBox As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        ' Non-Boolean values, DBNull included, leave the text box text unchanged.
        If TypeOf textBox.Value Is Boolean Then
            Dim value As Boolean = CBool(textBox.Value)
            textBox.Text = If(value, "Ano", "Ne")
        End If
    End Sub


End Class
