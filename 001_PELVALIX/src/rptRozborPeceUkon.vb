Public Class rptRozborPeceUkon
    Implements ICloneable

    Private ukon As String

    Public Sub New(ByVal ukon As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.ukon = ukon

    End Sub

    ''' <summary>
    ''' - formátování nadpisů a filtrů
    ''' </summary>
    Private Sub rptRozborPeceUkon_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Replaces the designer's placeholder title, so the heading shows the chosen period.
        lblNadpis.Text = String.Format("Přehled poskytnuté péče od {0:d.M.yyyy} do {1:d.M.yyyy}", DatumOd, DatumDo)
        lblFiltr.Text = ukon
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Creates a new report from the stored filter text.
        Return New rptRozborPeceUkon(ukon)
    End Function
End Class
