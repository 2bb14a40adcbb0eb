''' <summary>
''' Report that puts the filter text given to its constructor in a label, and alternates detail rows
''' between white and gainsboro by flipping a flag on each format.
''' </summary>
Public Class rptCteckyStazeni
  Private sudaLicha As Boolean


  Public Sub New(ByVal filtr As String)
    MyBase.New()
    InitializeComponent()
    lblFiltr.Text = filtr
  End Sub

  Private Sub rptCteckaDataPracovnik_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
    ' Reset here so the first detail row of each run is white.
    sudaLicha = False
  End Sub

  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    If sudaLicha Then
      Me.Sections("Detail").BackColor = Color.Gainsboro
    Else
      Me.Sections("Detail").BackColor = Color.White
    End If
    sudaLicha = Not sudaLicha
  End Sub

End Class
