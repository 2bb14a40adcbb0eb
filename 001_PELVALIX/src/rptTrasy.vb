''' <summary>
''' Summary description for rptTrasy.
''' </summary>
Partial Public Class rptTrasy
    Inherits clsWelberioReport

    ''' <summary>
    ''' Report that puts the caption passed to the constructor in its heading and shades detail rows
    ''' alternately white and light grey, using a flag that is reset at report start.
    ''' </summary>
    Private sudaLicha As Boolean

    Public Sub New(ByVal nadpis As String)

        'required for designer support
        MyBase.New()
        InitializeComponent()
        Me.lblNadpis.Text = nadpis
    End Sub

    Private Sub rptTrasy_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Flipped after colouring, so rows 1, 3, 5 are white and rows 2, 4 are grey.
        sudaLicha = Not sudaLicha
    End Sub
End Class
