''' <summary>
''' Builds the filter caption at report start from the DatumOd–DatumDo range, naming the worker when
''' one was passed to the constructor; Clone rebuilds a fresh report with that same worker.
''' </summary>
Public Class rptKontrola2
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Private pracovnik As String = Nothing

    Public Sub New()
        InitializeComponent()
        muzuBarvitRadkyZprincipu = False
    End Sub

    Public Sub New(ByVal pracovnik As String)
        InitializeComponent()
        Me.pracovnik = pracovnik
        ' Both constructors clear this flag, so either instance behaves alike.
        muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptKontrola2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' In Visual Basic an empty string also equals Nothing here, so it takes the no-worker
        ' caption.
        If pracovnik <> Nothing Then
            Me.lblFiltr.Text = String.Format("Záznamy pracovníka - {2} v období od {0:d} do {1:d}", DatumOd, DatumDo, pracovnik)
        Else
            Me.lblFiltr.Text = String.Format("Záznamy v období od {0:d} do {1:d}", DatumOd, DatumDo)
        End If
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        If pracovnik <> Nothing Then
            ' Only the worker is carried over; DatumOd and DatumDo are not set by this code.
            Return New rptKontrola2(pracovnik)
        Else
            Return New rptKontrola2
        End If
    End Function

End Class
