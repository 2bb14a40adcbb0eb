''' <summary>
''' Report that shows the filter text given to its constructor and shades detail rows alternately
''' white and gainsboro, using a flag reset at report start.
''' </summary>
Public Class rptKlice

    Dim sudaLicha As Boolean
    Public Sub New(filtr As String)
        InitializeComponent()
        lblFiltr.Text = filtr
    End Sub


    Private Sub rptKlice_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Resetting here makes every run begin with a white first row.
        sudaLicha = False
    End Sub
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

End Class
