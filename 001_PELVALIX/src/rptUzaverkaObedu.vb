''' <summary>
''' Builds a report whose caption joins the month and year of DatumOd with the group text given to
''' the constructor, and whose detail rows alternate white and gray backgrounds, starting with white
''' again at each group.
''' </summary>
Public Class rptUzaverkaObedu
    Private SkupinaStravnikuSlovy As String
    Public Sub New(SkupinaStravnikuSlovy As String)
        Me.InitializeComponent()

        Me.SkupinaStravnikuSlovy = SkupinaStravnikuSlovy

    End Sub


    ''' <summary>
    ''' True means the next detail row gets the gray background; it is cleared at report start and
    ''' at every group header.
    ''' </summary>
    Private sudaLicha As Boolean

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha = True Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub rptUzaverkaObedu_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        sudaLicha = False

        Me.lblFiltr.Text = Me.DatumOd.ToString("MMMM yyyy")

        Me.lblFiltr.Text &= ", " & Me.SkupinaStravnikuSlovy
    End Sub

    Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader.Format
        Me.sudaLicha = False
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Only the group text is passed to the copy.
        Return New rptUzaverkaObedu(SkupinaStravnikuSlovy)
    End Function
End Class
