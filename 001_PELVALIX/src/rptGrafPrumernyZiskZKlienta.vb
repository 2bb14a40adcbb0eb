''' <summary>
''' Average monthly income per client (rows mesic, pocet, soucet, prumer), for all districts or the
''' chosen one.
''' </summary>
Public Class rptGrafPrumernyZiskZKlienta
    Implements ICloneable

    ''' <summary>
    ''' The district chosen in the dialog; an empty value means all districts.
    ''' </summary>
    Private ReadOnly okrsek As KeyValuePair(Of Integer, String)

    Public Sub New(ByVal okrsek As KeyValuePair(Of Integer, String))
        MyBase.New()
        InitializeComponent()
        Me.okrsek = okrsek
    End Sub

    Private Sub rptGrafPrumernyZiskZKlienta_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The period is known only once the data source is set, so the heading is built here.
        Me.lblNadpis.Text = String.Format("Průměrný zisk z klienta{2}, {0:d} - {1:d}", DatumOd, DatumDo, If(String.IsNullOrEmpty(okrsek.Value), "", " - okrsek " & okrsek.Value))
        Me.graf.DataSource = Me.DataSource
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptGrafPrumernyZiskZKlienta(okrsek)
    End Function
End Class
