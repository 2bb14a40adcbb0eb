Public Class rptStatNARUST
    Implements System.ICloneable



    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptStatNARUST_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Set at report start, so period dates assigned after construction still appear.
        lblFiltr.Text = String.Format("Platí pro období od {0:d} do {1:d}", DatumOd, DatumDo)


    End Sub

    ''' <summary>
    ''' Returns a fresh report from the constructor; no period dates or other state carry over.
    ''' </summary>
    Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptStatNARUST
    End Function
End Class
