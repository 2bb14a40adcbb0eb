''' <summary>
''' Monthly report that fills a header label with the month of DatumOd plus any non-empty okrsek and
''' trasa filters, shades detail rows alternately grey and white, and can be cloned from its two
''' filter values.
''' </summary>
Public Class rptPrehledVratek
    Inherits clsWelberioMonthlyReport
    Implements ICloneable

    Dim okrsek As String
    Dim trasa As String

    Dim sudaLicha As Boolean

    Sub New(ByVal okrsek As String, ByVal trasa As String)
        InitializeComponent()

        Me.okrsek = okrsek
        Me.trasa = trasa

    End Sub

    Private Sub rptPrehledVratek_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Reset at each report start so the first detail row is always white, even when the report
        ' runs again.
        sudaLicha = False

        Dim filtr As String = DatumOd.ToString("MMMM yyyy")
        If Not String.IsNullOrEmpty(okrsek) Then
            filtr &= ", okrsek: " & okrsek
        End If
        If Not String.IsNullOrEmpty(trasa) Then
            filtr &= ", trasa: " & trasa
        End If
        lblFiltr.Text = filtr

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Flip after each row so consecutive rows alternate colours.
        sudaLicha = Not sudaLicha

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' The new instance receives only the okrsek and trasa values.
        Dim kopie As New rptPrehledVratek(okrsek, trasa)
        Return kopie
    End Function
End Class
