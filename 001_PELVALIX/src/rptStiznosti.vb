''' <summary>
''' Builds a season report titled as a list of complaints, with the title taken from the inherited
''' date range and a filter caption naming one precinct or all of them.
''' </summary>
Public Class rptStiznosti
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Private okrsek As String


    Sub New(ByVal okrsek As String)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' An empty precinct becomes the all-precincts caption, so Clone passes that caption on
        ' rather than the empty string.
        Me.okrsek = If(okrsek = "", "(všechny okrsky)", okrsek)

    End Sub


    Private Sub rptStiznosti_ReportStart(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles Me.ReportStart

        ' The "d" format prints both dates in the current culture's short date pattern.
        lblNadpis.Text = String.Format("Seznam stížností, {0:d} - {1:d}", DatumOd, DatumDo)
        txtFiltr.Text = String.Format("Okrsek: {0}", okrsek)

    End Sub


    Public Function Clone() As Object Implements ICloneable.Clone
        Return New rptStiznosti(okrsek)
    End Function
End Class
