''' <summary>
''' Daily report whose filter label shows the DatumOd date and the route given to the constructor,
''' with detail rows shaded alternately white and grey.
''' </summary>
Public Class rptSeznamLidiBezObeda
    Inherits clsWelberioDailyReport
    Implements ICloneable
    Dim trasa As String
    Dim sudaLicha As Boolean
    Sub New(ByVal trasa As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.trasa = trasa
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub rptSeznamLidiBezObeda_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart

        lblFiltr.Text = String.Format("Sestaveno ke dni: {0:d}, Trasa: {1}", DatumOd, trasa)
        ' Reset so each run starts with a white first row.
        sudaLicha = False
    End Sub
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Sections("Detail").BackColor = Color.Gainsboro
        Else
            Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Builds a fresh report from the route alone, through the same constructor.
        Return New rptSeznamLidiBezObeda(trasa)

    End Function
End Class
